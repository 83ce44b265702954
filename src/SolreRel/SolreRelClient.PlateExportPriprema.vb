' Client-side proxy members that forward a set of remote operations through the WCF channel held
' by ClientBase, each offered three ways: a blocking call, a Begin/End pair, and an event-based
' Async call. The event path chains private helpers: the public Async method caches three
' delegates and hands them to InvokeAsync, which calls the OnBegin helper to unpack a positional
' argument array. The OnEnd helper then gathers ByRef outputs and the return value into one result
' array, and the OnCompleted helper wraps that array in an operation-specific event args object.
' The order of items in each array is the contract linking these helpers and the event args
' classes.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel

Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Called by InvokeAsync with the array built in TimeSheet_NoviAsync, so each index here
        ''' must match the position used there (0 = FirmaID through 6 = sMessage); reordering one
        ''' side without the other casts the wrong value or throws InvalidCastException.
        ''' </summary>
        Private Function OnBeginTimeSheet_Novi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim MJESEC As Integer = CType(inValues(1),Integer)
            Dim GODINA As Integer = CType(inValues(2),Integer)
            Dim DIO As Integer = CType(inValues(3),Integer)
            Dim Jezik As String = CType(inValues(4),String)
            Dim Vrijeme As String = CType(inValues(5),String)
            Dim sMessage As String = CType(inValues(6),String)
            ' sMessage is handed to the Begin call from a local copy, so nothing the service
            ' writes into it reaches the caller here; the returned message is read later in
            ' OnEndTimeSheet_Novi.
            Return Me.BeginTimeSheet_Novi(FirmaID, MJESEC, GODINA, DIO, Jezik, Vrijeme, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs when the remote call finishes and turns the ByRef output plus the return value into
        ''' the flat array that becomes e.Results for the completed event.
        ''' </summary>
        Private Function OnEndTimeSheet_Novi(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default (Nothing for String),
            ' giving the ByRef slot a defined starting value before End fills it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndTimeSheet_Novi(sMessage, result)
            ' Output parameters come first and the return value last, so for this operation
            ' Results(0) is the message string and Results(1) is the DataSet; the event args built
            ' in OnTimeSheet_NoviCompleted receive this array unchanged.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Invoked through the completion delegate after the End step, on the synchronization
        ''' context captured when InvokeAsync was called, so a UI caller receives the event on its
        ''' own thread.
        ''' </summary>
        Private Sub OnTimeSheet_NoviCompleted(ByVal state As Object)
            ' TimeSheet_NoviCompletedEvent is the hidden backing field of the event; when no
            ' handler is attached the cast and the event args allocation are skipped entirely.
            If (Not (Me.TimeSheet_NoviCompletedEvent) Is Nothing) Then
                ' The state object is the InvokeAsyncCompletedEventArgs that ClientBase builds; it
                ' carries the result array, any exception raised by Begin or End, the cancellation
                ' flag and the caller's userState.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Error is passed through rather than thrown, so a failed call still raises the
                ' event and handlers must check e.Error before reading results.
                RaiseEvent TimeSheet_NoviCompleted(Me, New TimeSheet_NoviCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that starts the call with no userState; callers that need to tell
        ''' overlapping calls apart should use the overload below.
        ''' </summary>
        Public Overloads Sub TimeSheet_NoviAsync(ByVal FirmaID As String, ByVal MJESEC As Integer, ByVal GODINA As Integer, ByVal DIO As Integer, ByVal Jezik As String, ByVal Vrijeme As String, ByVal sMessage As String)
            Me.TimeSheet_NoviAsync(FirmaID, MJESEC, GODINA, DIO, Jezik, Vrijeme, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is taken ByVal here, unlike the ByRef form on the interface, so the caller's
        ''' variable is never updated; the service's message arrives only through the completed
        ''' event's results.
        ''' </summary>
        Public Overloads Sub TimeSheet_NoviAsync(ByVal FirmaID As String, ByVal MJESEC As Integer, ByVal GODINA As Integer, ByVal DIO As Integer, ByVal Jezik As String, ByVal Vrijeme As String, ByVal sMessage As String, ByVal userState As Object)
            ' Each delegate is created once and stored, so repeated Async calls reuse the same
            ' instances rather than allocating new ones per call.
            If (Me.onBeginTimeSheet_NoviDelegate Is Nothing) Then
                Me.onBeginTimeSheet_NoviDelegate = AddressOf Me.OnBeginTimeSheet_Novi
            End If
            If (Me.onEndTimeSheet_NoviDelegate Is Nothing) Then
                Me.onEndTimeSheet_NoviDelegate = AddressOf Me.OnEndTimeSheet_Novi
            End If
            If (Me.onTimeSheet_NoviCompletedDelegate Is Nothing) Then
                Me.onTimeSheet_NoviCompletedDelegate = AddressOf Me.OnTimeSheet_NoviCompleted
            End If
            ' Arguments are boxed into an array whose order defines the indexes read back in
            ' OnBeginTimeSheet_Novi; InvokeAsync returns immediately and the outcome is reported
            ' only through TimeSheet_NoviCompleted.
            Me.InvokeAsync(Me.onBeginTimeSheet_NoviDelegate, New Object() {FirmaID, MJESEC, GODINA, DIO, Jezik, Vrijeme, sMessage}, Me.onEndTimeSheet_NoviDelegate, Me.onTimeSheet_NoviCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: the calling thread waits on the channel until the service answers or the
        ''' channel throws, for example on a timeout or fault.
        ''' </summary>
        Public Function ImportXML_Tring(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean) As String Implements LineWin.SolreRel.ISolreRel.ImportXML_Tring
            Return MyBase.Channel.ImportXML_Tring(Firma, ZagID, DS, SaBrisanjem)
        End Function
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this Begin/End pair from default IntelliSense listings,
        ''' steering ordinary callers toward the blocking or event-based forms.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportXML_Tring(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginImportXML_Tring
            Return MyBase.Channel.BeginImportXML_Tring(Firma, ZagID, DS, SaBrisanjem, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching BeginImportXML_Tring; it blocks
        ''' if the call has not finished and rethrows any failure from the remote call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportXML_Tring(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndImportXML_Tring
            Return MyBase.Channel.EndImportXML_Tring(result)
        End Function
        
        ''' <summary>
        ''' Index layout fixed by ImportXML_TringAsync: 0 = Firma, 1 = ZagID, 2 = DS, 3 =
        ''' SaBrisanjem.
        ''' </summary>
        Private Function OnBeginImportXML_Tring(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            ' The DataSet is passed on as the same object reference taken from the array;
            ' serialization happens inside the channel, not here.
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim SaBrisanjem As Boolean = CType(inValues(3),Boolean)
            Return Me.BeginImportXML_Tring(Firma, ZagID, DS, SaBrisanjem, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has no ByRef outputs, so the result array holds a single element and
        ''' Results(0) is the returned string.
        ''' </summary>
        Private Function OnEndImportXML_Tring(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndImportXML_Tring(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same completion flow as the other operations: the check avoids building
        ''' ImportXML_TringCompletedEventArgs when nobody listens, and errors travel in e.Error
        ''' instead of being thrown.
        ''' </summary>
        Private Sub OnImportXML_TringCompleted(ByVal state As Object)
            If (Not (Me.ImportXML_TringCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportXML_TringCompleted(Me, New ImportXML_TringCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delegates to the full overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub ImportXML_TringAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean)
            Me.ImportXML_TringAsync(Firma, ZagID, DS, SaBrisanjem, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataSet is boxed into the argument array along with the scalars and unpacked again
        ''' in OnBeginImportXML_Tring on the same positions.
        ''' </summary>
        Public Overloads Sub ImportXML_TringAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal userState As Object)
            If (Me.onBeginImportXML_TringDelegate Is Nothing) Then
                Me.onBeginImportXML_TringDelegate = AddressOf Me.OnBeginImportXML_Tring
            End If
            If (Me.onEndImportXML_TringDelegate Is Nothing) Then
                Me.onEndImportXML_TringDelegate = AddressOf Me.OnEndImportXML_Tring
            End If
            If (Me.onImportXML_TringCompletedDelegate Is Nothing) Then
                Me.onImportXML_TringCompletedDelegate = AddressOf Me.OnImportXML_TringCompleted
            End If
            ' Starting a second call before the first completes is allowed by InvokeAsync; the
            ' userState passed here is what lets a handler match a completion to its request.
            Me.InvokeAsync(Me.onBeginImportXML_TringDelegate, New Object() {Firma, ZagID, DS, SaBrisanjem}, Me.onEndImportXML_TringDelegate, Me.onImportXML_TringCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef, so after the blocking call returns the caller's variable holds
        ''' whatever message the channel reports alongside the DataSet.
        ''' </summary>
        Public Function Posto_PopulateGRID(ByVal FirmaID As String, ByVal PLZ_ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.Posto_PopulateGRID
            Return MyBase.Channel.Posto_PopulateGRID(FirmaID, PLZ_ID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin also declares sMessage ByRef to match the interface, but the final message value
        ''' is only available from EndPosto_PopulateGRID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPosto_PopulateGRID(ByVal FirmaID As String, ByVal PLZ_ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPosto_PopulateGRID
            Return MyBase.Channel.BeginPosto_PopulateGRID(FirmaID, PLZ_ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef sMessage comes before the IAsyncResult, the order the channel's End method
        ''' uses; the message is filled when this call completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPosto_PopulateGRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPosto_PopulateGRID
            Return MyBase.Channel.EndPosto_PopulateGRID(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index layout fixed by Posto_PopulateGRIDAsync: 0 = FirmaID, 1 = PLZ_ID, 2 = sMessage.
        ''' </summary>
        Private Function OnBeginPosto_PopulateGRID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' CType from Object to Integer converts the boxed value; a missing or incompatible
            ' element at index 1 throws here, and InvokeAsync reports that through e.Error.
            Dim PLZ_ID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPosto_PopulateGRID(FirmaID, PLZ_ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Mirrors OnEndTimeSheet_Novi: one ByRef output, then the return value.
        ''' </summary>
        Private Function OnEndPosto_PopulateGRID(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPosto_PopulateGRID(sMessage, result)
            ' Resulting layout is Results(0) = message string, Results(1) = DataSet; the order
            ' must stay in step with Posto_PopulateGRIDCompletedEventArgs, which receives this
            ' array.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raised only when at least one handler is attached to Posto_PopulateGRIDCompleted.
        ''' </summary>
        Private Sub OnPosto_PopulateGRIDCompleted(ByVal state As Object)
            If (Not (Me.Posto_PopulateGRIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Posto_PopulateGRIDCompleted(Me, New Posto_PopulateGRIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call without a userState; the sMessage argument is sent as input only.
        ''' </summary>
        Public Overloads Sub Posto_PopulateGRIDAsync(ByVal FirmaID As String, ByVal PLZ_ID As Integer, ByVal sMessage As String)
            Me.Posto_PopulateGRIDAsync(FirmaID, PLZ_ID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with the other Async methods, the three delegates are cached on first use and reused
        ''' on every later call through this client instance.
        ''' </summary>
        Public Overloads Sub Posto_PopulateGRIDAsync(ByVal FirmaID As String, ByVal PLZ_ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPosto_PopulateGRIDDelegate Is Nothing) Then
                Me.onBeginPosto_PopulateGRIDDelegate = AddressOf Me.OnBeginPosto_PopulateGRID
            End If
            If (Me.onEndPosto_PopulateGRIDDelegate Is Nothing) Then
                Me.onEndPosto_PopulateGRIDDelegate = AddressOf Me.OnEndPosto_PopulateGRID
            End If
            If (Me.onPosto_PopulateGRIDCompletedDelegate Is Nothing) Then
                Me.onPosto_PopulateGRIDCompletedDelegate = AddressOf Me.OnPosto_PopulateGRIDCompleted
            End If
            ' The three-element array here and the three reads in OnBeginPosto_PopulateGRID must
            ' be changed together.
            Me.InvokeAsync(Me.onBeginPosto_PopulateGRIDDelegate, New Object() {FirmaID, PLZ_ID, sMessage}, Me.onEndPosto_PopulateGRIDDelegate, Me.onPosto_PopulateGRIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Two ByRef outputs accompany the byte array result; after the call JIBObrJed and sMessage
        ''' hold the values returned by the channel.
        ''' </summary>
        Public Function Elektronski_MIP1023_RS(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByRef JIBObrJed As String, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.Elektronski_MIP1023_RS
            Return MyBase.Channel.Elektronski_MIP1023_RS(FirmaID, MJESECFilter, GODINA, Datum, JIBObrJed, sMessage)
        End Function
        
        ''' <summary>
        ''' MJESECFilter and GODINA are Short here, so a caller holding Integer values must narrow
        ''' them, and Option Strict On forces that conversion to be written explicitly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginElektronski_MIP1023_RS(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByRef JIBObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginElektronski_MIP1023_RS
            Return MyBase.Channel.BeginElektronski_MIP1023_RS(FirmaID, MJESECFilter, GODINA, Datum, JIBObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both ByRef strings are filled only here, in the order JIBObrJed then sMessage, before
        ''' the IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndElektronski_MIP1023_RS(ByRef JIBObrJed As String, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndElektronski_MIP1023_RS
            Return MyBase.Channel.EndElektronski_MIP1023_RS(JIBObrJed, sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index layout fixed by Elektronski_MIP1023_RSAsync: 0 = FirmaID, 1 = MJESECFilter, 2 =
        ''' GODINA, 3 = Datum, 4 = JIBObrJed, 5 = sMessage.
        ''' </summary>
        Private Function OnBeginElektronski_MIP1023_RS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' The boxed value at index 1 was stored as a Short by the Async method; the conversion
            ' back keeps the type the Begin signature expects.
            Dim MJESECFilter As Short = CType(inValues(1),Short)
            Dim GODINA As Short = CType(inValues(2),Short)
            ' Date is a value type, so the boxed copy in the array is unboxed into a fresh local
            ' here.
            Dim Datum As Date = CType(inValues(3),Date)
            Dim JIBObrJed As String = CType(inValues(4),String)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginElektronski_MIP1023_RS(FirmaID, MJESECFilter, GODINA, Datum, JIBObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Two default-initialized strings receive the ByRef outputs before they are packed with
        ''' the byte array.
        ''' </summary>
        Private Function OnEndElektronski_MIP1023_RS(ByVal result As System.IAsyncResult) As Object()
            Dim JIBObrJed As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndElektronski_MIP1023_RS(JIBObrJed, sMessage, result)
            ' Example of the layout: Results(0) = JIBObrJed, Results(1) = sMessage, Results(2) =
            ' the Byte() result; a handler reading index 0 as the bytes would get a string
            ' instead.
            Return New Object() {JIBObrJed, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the three-element result array in Elektronski_MIP1023_RSCompletedEventArgs
        ''' together with error, cancel flag and userState.
        ''' </summary>
        Private Sub OnElektronski_MIP1023_RSCompleted(ByVal state As Object)
            If (Not (Me.Elektronski_MIP1023_RSCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Elektronski_MIP1023_RSCompleted(Me, New Elektronski_MIP1023_RSCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' JIBObrJed and sMessage are ByVal on this path, so their returned values are visible only
        ''' in the completed event.
        ''' </summary>
        Public Overloads Sub Elektronski_MIP1023_RSAsync(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByVal JIBObrJed As String, ByVal sMessage As String)
            Me.Elektronski_MIP1023_RSAsync(FirmaID, MJESECFilter, GODINA, Datum, JIBObrJed, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily builds and stores the begin, end and completion delegates, then starts the call.
        ''' </summary>
        Public Overloads Sub Elektronski_MIP1023_RSAsync(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByVal JIBObrJed As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginElektronski_MIP1023_RSDelegate Is Nothing) Then
                Me.onBeginElektronski_MIP1023_RSDelegate = AddressOf Me.OnBeginElektronski_MIP1023_RS
            End If
            If (Me.onEndElektronski_MIP1023_RSDelegate Is Nothing) Then
                Me.onEndElektronski_MIP1023_RSDelegate = AddressOf Me.OnEndElektronski_MIP1023_RS
            End If
            If (Me.onElektronski_MIP1023_RSCompletedDelegate Is Nothing) Then
                Me.onElektronski_MIP1023_RSCompletedDelegate = AddressOf Me.OnElektronski_MIP1023_RSCompleted
            End If
            ' Six arguments are boxed in declaration order; the Short and Date values are boxed as
            ' their own types and unboxed in OnBeginElektronski_MIP1023_RS.
            Me.InvokeAsync(Me.onBeginElektronski_MIP1023_RSDelegate, New Object() {FirmaID, MJESECFilter, GODINA, Datum, JIBObrJed, sMessage}, Me.onEndElektronski_MIP1023_RSDelegate, Me.onElektronski_MIP1023_RSCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Elektronski is a Short flag passed straight through to the service along with the period
        ''' and entity values; sMessage is updated ByRef.
        ''' </summary>
        Public Function MIP1023_Izvjestaj_RS(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.MIP1023_Izvjestaj_RS
            Return MyBase.Channel.MIP1023_Izvjestaj_RS(FirmaID, ZagID, Mjesec, Godina, Entitet, Elektronski, sMessage)
        End Function
        
        ''' <summary>
        ''' The sMessage ByRef argument on Begin does not carry back the final message; read it from
        ''' EndMIP1023_Izvjestaj_RS.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginMIP1023_Izvjestaj_RS(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginMIP1023_Izvjestaj_RS
            Return MyBase.Channel.BeginMIP1023_Izvjestaj_RS(FirmaID, ZagID, Mjesec, Godina, Entitet, Elektronski, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the pending call, filling sMessage and returning the DataSet; it throws if the
        ''' remote call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndMIP1023_Izvjestaj_RS(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndMIP1023_Izvjestaj_RS
            Return MyBase.Channel.EndMIP1023_Izvjestaj_RS(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index layout fixed by MIP1023_Izvjestaj_RSAsync: 0 = FirmaID, 1 = ZagID, 2 = Mjesec, 3 =
        ''' Godina, 4 = Entitet, 5 = Elektronski, 6 = sMessage.
        ''' </summary>
        Private Function OnBeginMIP1023_Izvjestaj_RS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Godina As Integer = CType(inValues(3),Integer)
            Dim Entitet As Integer = CType(inValues(4),Integer)
            ' Elektronski is the only Short among the integer arguments; it must stay boxed as
            ' Short in the Async method for this conversion to match.
            Dim Elektronski As Short = CType(inValues(5),Short)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginMIP1023_Izvjestaj_RS(FirmaID, ZagID, Mjesec, Godina, Entitet, Elektronski, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Layout of the result array: Results(0) = message string, Results(1) = DataSet.
        ''' </summary>
        Private Function OnEndMIP1023_Izvjestaj_RS(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndMIP1023_Izvjestaj_RS(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion handler for MIP1023_Izvjestaj_RS; it follows the same subscribed-only and
        ''' error-in-args rules as the other handlers in this class.
        ''' </summary>
        Private Sub OnMIP1023_Izvjestaj_RSCompleted(ByVal state As Object)
            If (Not (Me.MIP1023_Izvjestaj_RSCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent MIP1023_Izvjestaj_RSCompleted(Me, New MIP1023_Izvjestaj_RSCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the report call with no userState.
        ''' </summary>
        Public Overloads Sub MIP1023_Izvjestaj_RSAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByVal sMessage As String)
            Me.MIP1023_Izvjestaj_RSAsync(FirmaID, ZagID, Mjesec, Godina, Entitet, Elektronski, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Seven arguments are packed positionally and the three delegates are cached before the
        ''' call is started.
        ''' </summary>
        Public Overloads Sub MIP1023_Izvjestaj_RSAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginMIP1023_Izvjestaj_RSDelegate Is Nothing) Then
                Me.onBeginMIP1023_Izvjestaj_RSDelegate = AddressOf Me.OnBeginMIP1023_Izvjestaj_RS
            End If
            If (Me.onEndMIP1023_Izvjestaj_RSDelegate Is Nothing) Then
                Me.onEndMIP1023_Izvjestaj_RSDelegate = AddressOf Me.OnEndMIP1023_Izvjestaj_RS
            End If
            If (Me.onMIP1023_Izvjestaj_RSCompletedDelegate Is Nothing) Then
                Me.onMIP1023_Izvjestaj_RSCompletedDelegate = AddressOf Me.OnMIP1023_Izvjestaj_RSCompleted
            End If
            ' The array order here is the index contract read back in OnBeginMIP1023_Izvjestaj_RS.
            Me.InvokeAsync(Me.onBeginMIP1023_Izvjestaj_RSDelegate, New Object() {FirmaID, ZagID, Mjesec, Godina, Entitet, Elektronski, sMessage}, Me.onEndMIP1023_Izvjestaj_RSDelegate, Me.onMIP1023_Izvjestaj_RSCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The simplest shape in this class: two inputs, no ByRef outputs, a DataSet result.
        ''' </summary>
        Public Function Plate_ExportPriprema(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.Plate_ExportPriprema
            Return MyBase.Channel.Plate_ExportPriprema(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' Pairs with EndPlate_ExportPriprema; the same IAsyncResult must be passed to End to
        ''' obtain the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPlate_ExportPriprema(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPlate_ExportPriprema
            Return MyBase.Channel.BeginPlate_ExportPriprema(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call finishes if it has not already, and surfaces any channel or
        ''' service failure as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPlate_ExportPriprema(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPlate_ExportPriprema
            Return MyBase.Channel.EndPlate_ExportPriprema(result)
        End Function
        
        ''' <summary>
        ''' Index layout fixed by Plate_ExportPripremaAsync: 0 = FirmaID, 1 = ZagID.
        ''' </summary>
        Private Function OnBeginPlate_ExportPriprema(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPlate_ExportPriprema(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no outputs, Results(0) is the DataSet.
        ''' </summary>
        Private Function OnEndPlate_ExportPriprema(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPlate_ExportPriprema(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Plate_ExportPripremaCompleted only when handlers are attached.
        ''' </summary>
        Private Sub OnPlate_ExportPripremaCompleted(ByVal state As Object)
            If (Not (Me.Plate_ExportPripremaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Plate_ExportPripremaCompleted(Me, New Plate_ExportPripremaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the export preparation call with no userState.
        ''' </summary>
        Public Overloads Sub Plate_ExportPripremaAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.Plate_ExportPripremaAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use so later calls reuse them.
        ''' </summary>
        Public Overloads Sub Plate_ExportPripremaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPlate_ExportPripremaDelegate Is Nothing) Then
                Me.onBeginPlate_ExportPripremaDelegate = AddressOf Me.OnBeginPlate_ExportPriprema
            End If
            If (Me.onEndPlate_ExportPripremaDelegate Is Nothing) Then
                Me.onEndPlate_ExportPripremaDelegate = AddressOf Me.OnEndPlate_ExportPriprema
            End If
            If (Me.onPlate_ExportPripremaCompletedDelegate Is Nothing) Then
                Me.onPlate_ExportPripremaCompletedDelegate = AddressOf Me.OnPlate_ExportPripremaCompleted
            End If
            ' Two-element argument array matching the reads in OnBeginPlate_ExportPriprema.
            Me.InvokeAsync(Me.onBeginPlate_ExportPripremaDelegate, New Object() {FirmaID, ZagID}, Me.onEndPlate_ExportPripremaDelegate, Me.onPlate_ExportPripremaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Three Decimal ByRef outputs are filled by the channel, and a string is returned
        ''' alongside them.
        ''' </summary>
        Public Function Plate_getZadnjiDobitTuristickeSume(ByVal FirmaID As String, ByRef Dobit As Decimal, ByRef Turisticke As Decimal, ByRef Sume As Decimal) As String Implements LineWin.SolreRel.ISolreRel.Plate_getZadnjiDobitTuristickeSume
            Return MyBase.Channel.Plate_getZadnjiDobitTuristickeSume(FirmaID, Dobit, Turisticke, Sume)
        End Function
        
        ''' <summary>
        ''' Decimal values are passed ByRef to Begin to match the interface; their final values come
        ''' only from the End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPlate_getZadnjiDobitTuristickeSume(ByVal FirmaID As String, ByRef Dobit As Decimal, ByRef Turisticke As Decimal, ByRef Sume As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPlate_getZadnjiDobitTuristickeSume
            Return MyBase.Channel.BeginPlate_getZadnjiDobitTuristickeSume(FirmaID, Dobit, Turisticke, Sume, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The three Decimals are filled in the order Dobit, Turisticke, Sume, ahead of the
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPlate_getZadnjiDobitTuristickeSume(ByRef Dobit As Decimal, ByRef Turisticke As Decimal, ByRef Sume As Decimal, ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndPlate_getZadnjiDobitTuristickeSume
            Return MyBase.Channel.EndPlate_getZadnjiDobitTuristickeSume(Dobit, Turisticke, Sume, result)
        End Function
        
        ''' <summary>
        ''' Index layout fixed by Plate_getZadnjiDobitTuristickeSumeAsync: 0 = FirmaID, 1 = Dobit, 2
        ''' = Turisticke, 3 = Sume.
        ''' </summary>
        Private Function OnBeginPlate_getZadnjiDobitTuristickeSume(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' A boxed Decimal is expected at each of indexes 1 to 3; the Async method always boxes
            ' Decimal values there because its parameters are Decimal.
            Dim Dobit As Decimal = CType(inValues(1),Decimal)
            Dim Turisticke As Decimal = CType(inValues(2),Decimal)
            Dim Sume As Decimal = CType(inValues(3),Decimal)
            Return Me.BeginPlate_getZadnjiDobitTuristickeSume(FirmaID, Dobit, Turisticke, Sume, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Each output starts at the Decimal default of 0 before End overwrites it with the
        ''' returned value.
        ''' </summary>
        Private Function OnEndPlate_getZadnjiDobitTuristickeSume(ByVal result As System.IAsyncResult) As Object()
            Dim Dobit As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)()
            Dim Turisticke As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)()
            Dim Sume As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)()
            Dim retVal As String = Me.EndPlate_getZadnjiDobitTuristickeSume(Dobit, Turisticke, Sume, result)
            ' Example layout: if the service returned Dobit 10, Turisticke 2.5 and Sume 1, Results
            ' would be {10D, 2.5D, 1D, retVal}, so the string result sits at Results(3).
            Return New Object() {Dobit, Turisticke, Sume, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the four-element array in Plate_getZadnjiDobitTuristickeSumeCompletedEventArgs
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnPlate_getZadnjiDobitTuristickeSumeCompleted(ByVal state As Object)
            If (Not (Me.Plate_getZadnjiDobitTuristickeSumeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Plate_getZadnjiDobitTuristickeSumeCompleted(Me, New Plate_getZadnjiDobitTuristickeSumeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the current Decimal values as inputs; the caller's variables are not changed, and
        ''' the returned values arrive in the completed event.
        ''' </summary>
        Public Overloads Sub Plate_getZadnjiDobitTuristickeSumeAsync(ByVal FirmaID As String, ByVal Dobit As Decimal, ByVal Turisticke As Decimal, ByVal Sume As Decimal)
            Me.Plate_getZadnjiDobitTuristickeSumeAsync(FirmaID, Dobit, Turisticke, Sume, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates and starts the call with the caller's userState.
        ''' </summary>
        Public Overloads Sub Plate_getZadnjiDobitTuristickeSumeAsync(ByVal FirmaID As String, ByVal Dobit As Decimal, ByVal Turisticke As Decimal, ByVal Sume As Decimal, ByVal userState As Object)
            If (Me.onBeginPlate_getZadnjiDobitTuristickeSumeDelegate Is Nothing) Then
                Me.onBeginPlate_getZadnjiDobitTuristickeSumeDelegate = AddressOf Me.OnBeginPlate_getZadnjiDobitTuristickeSume
            End If
            If (Me.onEndPlate_getZadnjiDobitTuristickeSumeDelegate Is Nothing) Then
                Me.onEndPlate_getZadnjiDobitTuristickeSumeDelegate = AddressOf Me.OnEndPlate_getZadnjiDobitTuristickeSume
            End If
            If (Me.onPlate_getZadnjiDobitTuristickeSumeCompletedDelegate Is Nothing) Then
                Me.onPlate_getZadnjiDobitTuristickeSumeCompletedDelegate = AddressOf Me.OnPlate_getZadnjiDobitTuristickeSumeCompleted
            End If
            ' The Decimals are boxed in the same order read back in
            ' OnBeginPlate_getZadnjiDobitTuristickeSume.
            Me.InvokeAsync(Me.onBeginPlate_getZadnjiDobitTuristickeSumeDelegate, New Object() {FirmaID, Dobit, Turisticke, Sume}, Me.onEndPlate_getZadnjiDobitTuristickeSumeDelegate, Me.onPlate_getZadnjiDobitTuristickeSumeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the PLOS_ID and Veza values for FirmaID and returns the service's string reply;
        ''' there are no ByRef outputs.
        ''' </summary>
        Public Function PlateUpdateOsnovicaVeza(ByVal FirmaID As String, ByVal PLOS_ID As Integer, ByVal Veza As String) As String Implements LineWin.SolreRel.ISolreRel.PlateUpdateOsnovicaVeza
            Return MyBase.Channel.PlateUpdateOsnovicaVeza(FirmaID, PLOS_ID, Veza)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking; the string reply is obtained by passing the returned
        ''' IAsyncResult to EndPlateUpdateOsnovicaVeza.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPlateUpdateOsnovicaVeza(ByVal FirmaID As String, ByVal PLOS_ID As Integer, ByVal Veza As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPlateUpdateOsnovicaVeza
            Return MyBase.Channel.BeginPlateUpdateOsnovicaVeza(FirmaID, PLOS_ID, Veza, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call completes and returns the string reply, rethrowing any failure of
        ''' the remote call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPlateUpdateOsnovicaVeza(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndPlateUpdateOsnovicaVeza
            Return MyBase.Channel.EndPlateUpdateOsnovicaVeza(result)
        End Function
        
        ''' <summary>
        ''' Unpacks a three-element argument array in the order 0 = FirmaID, 1 = PLOS_ID, 2 = Veza
        ''' and starts the Begin call with the given callback and state.
        ''' </summary>
        Private Function OnBeginPlateUpdateOsnovicaVeza(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim PLOS_ID As Integer = CType(inValues(1),Integer)
            Dim Veza As String = CType(inValues(2),String)
            Return Me.BeginPlateUpdateOsnovicaVeza(FirmaID, PLOS_ID, Veza, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
