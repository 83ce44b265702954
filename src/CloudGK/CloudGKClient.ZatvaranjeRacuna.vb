' Builds a client proxy over WCF's ClientBase for seven ICloudGK service operations, each of which
' returns a DataSet. Every operation appears as a blocking method and a Begin/End pair, both
' forwarding straight to MyBase.Channel, plus event-based ...Async overloads. An ...Async call
' packs its arguments into an Object array and hands it to ClientBase.InvokeAsync. InvokeAsync
' passes that array to a private OnBegin helper, which unpacks it into the Begin call. Later an
' OnEnd helper packs the End result into a Results array, and an On...Completed helper wraps that
' array in typed event args and raises the operation's Completed event. The three helper delegates
' for each operation are cached in fields on first use. The three operations with a ByRef sMessage
' return it in the async path as Results(0), ahead of the DataSet.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel
Namespace CloudGK
Partial Public Class CloudGKClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
    Implements LineWin.CloudGK.ICloudGK
    
    ''' <summary>
    ''' Each operation comes in three forms: a blocking call, a Begin/End pair, and an ...Async
    ''' method that reports through a Completed event. All three use the same channel. Once that
    ''' channel faults, every later call on this client fails and a new client is needed.
    ''' </summary>
    Public Function Stalna_Izvjestaj5Polja(ByVal FirmaID As String, ByVal iVrsta As Short, ByVal Datum As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Stalna_Izvjestaj5Polja
        ' Blocks until the service replies. A service fault surfaces here as an exception, and
        ' sMessage is filled from the reply.
        Return MyBase.Channel.Stalna_Izvjestaj5Polja(FirmaID, iVrsta, Datum, sMessage)
    End Function
    
    ''' <summary>
    ''' Hidden from IntelliSense by default. Each Begin must be paired with an End that receives the
    ''' IAsyncResult it returned; the result and any fault are only available from that End.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginStalna_Izvjestaj5Polja(ByVal FirmaID As String, ByVal iVrsta As Short, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginStalna_Izvjestaj5Polja
        ' Forwards to the channel's own Begin. Callback and asyncState go through unchanged, so
        ' the callback later gets the IAsyncResult that must be handed to
        ' EndStalna_Izvjestaj5Polja.
        Return MyBase.Channel.BeginStalna_Izvjestaj5Polja(FirmaID, iVrsta, Datum, sMessage, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' In this End method sMessage comes before result. In Begin it comes after the inputs and
    ''' before callback and asyncState.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndStalna_Izvjestaj5Polja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndStalna_Izvjestaj5Polja
        ' Blocks if the call has not finished yet. A fault from the service is thrown here, not
        ' from Begin.
        Return MyBase.Channel.EndStalna_Izvjestaj5Polja(sMessage, result)
    End Function
    
    ''' <summary>
    ''' Begin delegate that InvokeAsync calls. inValues is the array built in
    ''' Stalna_Izvjestaj5PoljaAsync, so slot k here has to match position k there: 0 FirmaID, 1
    ''' iVrsta, 2 Datum, 3 sMessage.
    ''' </summary>
    Private Function OnBeginStalna_Izvjestaj5Polja(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Under Option Strict each Object slot needs an explicit CType to reach its declared type.
        Dim FirmaID As String = CType(inValues(0),String)
        ' iVrsta was boxed as a Short when the Async overload built the array, so it converts
        ' straight back to Short here.
        Dim iVrsta As Short = CType(inValues(1),Short)
        Dim Datum As Date = CType(inValues(2),Date)
        ' The sMessage given to the async overload reaches the service only as an input. This
        ' local copy drops anything the Begin call writes back. The returned message arrives
        ' through OnEndStalna_Izvjestaj5Polja instead.
        Dim sMessage As String = CType(inValues(3),String)
        ' Goes through the public Begin method rather than the channel, so the event-based path
        ' and direct Begin callers share one forwarding point.
        Return Me.BeginStalna_Izvjestaj5Polja(FirmaID, iVrsta, Datum, sMessage, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate, run by InvokeAsync once the Begin call has completed. The array it returns
    ''' becomes e.Results in OnStalna_Izvjestaj5PoljaCompleted.
    ''' </summary>
    Private Function OnEndStalna_Izvjestaj5Polja(ByVal result As System.IAsyncResult) As Object()
        ' sMessage gets the default String value only so it is assigned before being passed ByRef.
        ' EndStalna_Izvjestaj5Polja overwrites it with the message the service returned.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        ' A Nothing DataSet is passed on as is; nothing here checks retVal.
        Dim retVal As System.Data.DataSet = Me.EndStalna_Izvjestaj5Polja(sMessage, result)
        ' Results layout for this operation is index 0 the message and index 1 the DataSet. For
        ' example, a reply with message "x" and DataSet ds gives {"x", ds}.
        Return New Object() {sMessage, retVal}
    End Function
    
    ''' <summary>
    ''' Completed delegate. InvokeAsync posts it with its InvokeAsyncCompletedEventArgs as the state
    ''' object.
    ''' </summary>
    Private Sub OnStalna_Izvjestaj5PoljaCompleted(ByVal state As Object)
        ' With no handler attached, the outcome is discarded, including any exception in e.Error.
        ' A failed call then goes unnoticed.
        If (Not (Me.Stalna_Izvjestaj5PoljaCompletedEvent) Is Nothing) Then
            ' Converts the state back to ClientBase's args type so that Results, Error, Cancelled
            ' and UserState can be read.
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            ' The typed args get the same Results array that OnEndStalna_Izvjestaj5Polja built, so
            ' handlers see the {message, DataSet} order unchanged.
            RaiseEvent Stalna_Izvjestaj5PoljaCompleted(Me, New Stalna_Izvjestaj5PoljaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Here sMessage is ByVal, so a message the service returns can never flow back into the
    ''' caller's variable. It arrives only through the Completed event.
    ''' </summary>
    Public Overloads Sub Stalna_Izvjestaj5PoljaAsync(ByVal FirmaID As String, ByVal iVrsta As Short, ByVal Datum As Date, ByVal sMessage As String)
        ' Passes no userState, so handlers cannot tell overlapping calls of this operation apart.
        Me.Stalna_Izvjestaj5PoljaAsync(FirmaID, iVrsta, Datum, sMessage, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Main event-based entry point. It starts the call and returns, and the outcome is delivered
    ''' only through Stalna_Izvjestaj5PoljaCompleted.
    ''' </summary>
    Public Overloads Sub Stalna_Izvjestaj5PoljaAsync(ByVal FirmaID As String, ByVal iVrsta As Short, ByVal Datum As Date, ByVal sMessage As String, ByVal userState As Object)
        ' The three delegates are created on the first async call and reused for every later call
        ' on this client.
        If (Me.onBeginStalna_Izvjestaj5PoljaDelegate Is Nothing) Then
            ' AddressOf binds to this instance, so the cached delegate keeps calling this client's
            ' own helper.
            Me.onBeginStalna_Izvjestaj5PoljaDelegate = AddressOf Me.OnBeginStalna_Izvjestaj5Polja
        End If
        If (Me.onEndStalna_Izvjestaj5PoljaDelegate Is Nothing) Then
            Me.onEndStalna_Izvjestaj5PoljaDelegate = AddressOf Me.OnEndStalna_Izvjestaj5Polja
        End If
        If (Me.onStalna_Izvjestaj5PoljaCompletedDelegate Is Nothing) Then
            Me.onStalna_Izvjestaj5PoljaCompletedDelegate = AddressOf Me.OnStalna_Izvjestaj5PoljaCompleted
        End If
        ' InvokeAsync calls the begin delegate and runs the end delegate when the call completes.
        ' It then posts the completed delegate through the synchronization context captured here,
        ' so handlers run on the calling UI thread when there is one. An exception from the End
        ' call is not thrown to this caller; it reaches handlers as e.Error.
        MyBase.InvokeAsync(Me.onBeginStalna_Izvjestaj5PoljaDelegate, New Object() {FirmaID, iVrsta, Datum, sMessage}, Me.onEndStalna_Izvjestaj5PoljaDelegate, Me.onStalna_Izvjestaj5PoljaCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' This operation has no ByRef output, so its async Results array holds only the DataSet, at
    ''' index 0.
    ''' </summary>
    Public Function GlavnaKnjiga_Statistika(ByVal FirmaID As String, ByVal odDat As Date, ByVal DoDat As Date, ByVal iTip As Short) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GlavnaKnjiga_Statistika
        ' odDat and DoDat go to the service as given; nothing here checks their order or range.
        Return MyBase.Channel.GlavnaKnjiga_Statistika(FirmaID, odDat, DoDat, iTip)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGlavnaKnjiga_Statistika(ByVal FirmaID As String, ByVal odDat As Date, ByVal DoDat As Date, ByVal iTip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGlavnaKnjiga_Statistika
        ' This operation has no ByRef message, so Begin takes only the four inputs plus callback
        ' and asyncState.
        Return MyBase.Channel.BeginGlavnaKnjiga_Statistika(FirmaID, odDat, DoDat, iTip, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGlavnaKnjiga_Statistika(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGlavnaKnjiga_Statistika
        ' End receives only the IAsyncResult; there is no message argument to fill.
        Return MyBase.Channel.EndGlavnaKnjiga_Statistika(result)
    End Function
    
    ''' <summary>
    ''' Unpacks the four-slot array from GlavnaKnjiga_StatistikaAsync: 0 FirmaID, 1 odDat, 2 DoDat,
    ''' 3 iTip.
    ''' </summary>
    Private Function OnBeginGlavnaKnjiga_Statistika(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim odDat As Date = CType(inValues(1),Date)
        Dim DoDat As Date = CType(inValues(2),Date)
        Dim iTip As Short = CType(inValues(3),Short)
        ' Forwards through the public Begin, with the callback and asyncState that InvokeAsync
        ' supplied.
        Return Me.BeginGlavnaKnjiga_Statistika(FirmaID, odDat, DoDat, iTip, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate. It runs when the Begin call has completed and turns the DataSet into the
    ''' Results array.
    ''' </summary>
    Private Function OnEndGlavnaKnjiga_Statistika(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataSet = Me.EndGlavnaKnjiga_Statistika(result)
        ' The single element here is the DataSet. Unlike the operations that return sMessage,
        ' there is no message slot ahead of it.
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGlavnaKnjiga_StatistikaCompleted(ByVal state As Object)
        ' When no handler is attached to GlavnaKnjiga_StatistikaCompleted, nothing is raised and
        ' the DataSet and any error are dropped.
        If (Not (Me.GlavnaKnjiga_StatistikaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            ' Results here is {DataSet}, so the DataSet is at index 0. In the message operations
            ' it is at index 1.
            RaiseEvent GlavnaKnjiga_StatistikaCompleted(Me, New GlavnaKnjiga_StatistikaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Short overload that passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub GlavnaKnjiga_StatistikaAsync(ByVal FirmaID As String, ByVal odDat As Date, ByVal DoDat As Date, ByVal iTip As Short)
        Me.GlavnaKnjiga_StatistikaAsync(FirmaID, odDat, DoDat, iTip, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Each of the seven operations keeps its own three cached delegate fields. Nothing is shared
    ''' between operations.
    ''' </summary>
    Public Overloads Sub GlavnaKnjiga_StatistikaAsync(ByVal FirmaID As String, ByVal odDat As Date, ByVal DoDat As Date, ByVal iTip As Short, ByVal userState As Object)
        If (Me.onBeginGlavnaKnjiga_StatistikaDelegate Is Nothing) Then
            Me.onBeginGlavnaKnjiga_StatistikaDelegate = AddressOf Me.OnBeginGlavnaKnjiga_Statistika
        End If
        If (Me.onEndGlavnaKnjiga_StatistikaDelegate Is Nothing) Then
            Me.onEndGlavnaKnjiga_StatistikaDelegate = AddressOf Me.OnEndGlavnaKnjiga_Statistika
        End If
        If (Me.onGlavnaKnjiga_StatistikaCompletedDelegate Is Nothing) Then
            Me.onGlavnaKnjiga_StatistikaCompletedDelegate = AddressOf Me.OnGlavnaKnjiga_StatistikaCompleted
        End If
        ' Both dates are boxed into the Object array and converted back to Date by
        ' OnBeginGlavnaKnjiga_Statistika at slots 1 and 2.
        MyBase.InvokeAsync(Me.onBeginGlavnaKnjiga_StatistikaDelegate, New Object() {FirmaID, odDat, DoDat, iTip}, Me.onEndGlavnaKnjiga_StatistikaDelegate, Me.onGlavnaKnjiga_StatistikaCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' The service takes eleven parameters, with the ByRef sMessage last. The same order is
    ''' repeated in the Begin method, the async array and OnBeginGK_ZatvaranjeRacuna.
    ''' </summary>
    Public Function GK_ZatvaranjeRacuna(ByVal FirmaID As String, ByVal naDan As Date, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal isIOS As Boolean, ByVal bSamoNule As Boolean, ByVal isPoDok As Boolean, ByVal Knjizeno As Short, ByVal BrojDana As Integer, ByVal isKamate As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_ZatvaranjeRacuna
        ' Argument order must follow the contract exactly. Knjizeno and isKamate are both Short,
        ' and the four flags are all Boolean, so swapping any of them still compiles and only
        ' changes what the service receives.
        Return MyBase.Channel.GK_ZatvaranjeRacuna(FirmaID, naDan, xNizPartnera, isKupci, isIOS, bSamoNule, isPoDok, Knjizeno, BrojDana, isKamate, sMessage)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGK_ZatvaranjeRacuna(ByVal FirmaID As String, ByVal naDan As Date, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal isIOS As Boolean, ByVal bSamoNule As Boolean, ByVal isPoDok As Boolean, ByVal Knjizeno As Short, ByVal BrojDana As Integer, ByVal isKamate As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_ZatvaranjeRacuna
        ' Sends sMessage ByRef after the ten inputs, with callback and asyncState last.
        Return MyBase.Channel.BeginGK_ZatvaranjeRacuna(FirmaID, naDan, xNizPartnera, isKupci, isIOS, bSamoNule, isPoDok, Knjizeno, BrojDana, isKamate, sMessage, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGK_ZatvaranjeRacuna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_ZatvaranjeRacuna
        ' result must be the IAsyncResult that BeginGK_ZatvaranjeRacuna returned.
        Return MyBase.Channel.EndGK_ZatvaranjeRacuna(sMessage, result)
    End Function
    
    ''' <summary>
    ''' Unpacks the eleven-slot array built in GK_ZatvaranjeRacunaAsync: inputs in slots 0 to 9,
    ''' sMessage in slot 10.
    ''' </summary>
    Private Function OnBeginGK_ZatvaranjeRacuna(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim naDan As Date = CType(inValues(1),Date)
        Dim xNizPartnera As String = CType(inValues(2),String)
        Dim isKupci As Boolean = CType(inValues(3),Boolean)
        Dim isIOS As Boolean = CType(inValues(4),Boolean)
        Dim bSamoNule As Boolean = CType(inValues(5),Boolean)
        Dim isPoDok As Boolean = CType(inValues(6),Boolean)
        ' Slot 7 is Knjizeno, slot 8 is BrojDana and slot 9 is isKamate, each converted to the
        ' type its position held when the array was built.
        Dim Knjizeno As Short = CType(inValues(7),Short)
        Dim BrojDana As Integer = CType(inValues(8),Integer)
        Dim isKamate As Short = CType(inValues(9),Short)
        ' This is a local copy of the caller's message, so anything written back into it by Begin
        ' stays here.
        Dim sMessage As String = CType(inValues(10),String)
        Return Me.BeginGK_ZatvaranjeRacuna(FirmaID, naDan, xNizPartnera, isKupci, isIOS, bSamoNule, isPoDok, Knjizeno, BrojDana, isKamate, sMessage, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate for GK_ZatvaranjeRacuna. The array it returns is handed to
    ''' OnGK_ZatvaranjeRacunaCompleted as e.Results.
    ''' </summary>
    Private Function OnEndGK_ZatvaranjeRacuna(ByVal result As System.IAsyncResult) As Object()
        ' Assigned only so it can be passed ByRef; EndGK_ZatvaranjeRacuna replaces it with the
        ' returned message.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        ' If this End call throws, no Results array is built for the call.
        Dim retVal As System.Data.DataSet = Me.EndGK_ZatvaranjeRacuna(sMessage, result)
        ' Message first, then DataSet, the same order as the other operations that return
        ' sMessage.
        Return New Object() {sMessage, retVal}
    End Function
    
    ''' <summary>
    ''' Completed delegate. It exits without raising anything when nobody has subscribed to
    ''' GK_ZatvaranjeRacunaCompleted.
    ''' </summary>
    Private Sub OnGK_ZatvaranjeRacunaCompleted(ByVal state As Object)
        If (Not (Me.GK_ZatvaranjeRacunaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            ' The typed args receive the {message, DataSet} array unchanged, together with Error,
            ' Cancelled and UserState.
            RaiseEvent GK_ZatvaranjeRacunaCompleted(Me, New GK_ZatvaranjeRacunaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Short overload that forwards all eleven arguments with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GK_ZatvaranjeRacunaAsync(ByVal FirmaID As String, ByVal naDan As Date, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal isIOS As Boolean, ByVal bSamoNule As Boolean, ByVal isPoDok As Boolean, ByVal Knjizeno As Short, ByVal BrojDana As Integer, ByVal isKamate As Short, ByVal sMessage As String)
        Me.GK_ZatvaranjeRacunaAsync(FirmaID, naDan, xNizPartnera, isKupci, isIOS, bSamoNule, isPoDok, Knjizeno, BrojDana, isKamate, sMessage, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Pass a distinct userState to tell overlapping calls apart; it comes back as UserState in the
    ''' completed args.
    ''' </summary>
    Public Overloads Sub GK_ZatvaranjeRacunaAsync(ByVal FirmaID As String, ByVal naDan As Date, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal isIOS As Boolean, ByVal bSamoNule As Boolean, ByVal isPoDok As Boolean, ByVal Knjizeno As Short, ByVal BrojDana As Integer, ByVal isKamate As Short, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginGK_ZatvaranjeRacunaDelegate Is Nothing) Then
            Me.onBeginGK_ZatvaranjeRacunaDelegate = AddressOf Me.OnBeginGK_ZatvaranjeRacuna
        End If
        If (Me.onEndGK_ZatvaranjeRacunaDelegate Is Nothing) Then
            Me.onEndGK_ZatvaranjeRacunaDelegate = AddressOf Me.OnEndGK_ZatvaranjeRacuna
        End If
        If (Me.onGK_ZatvaranjeRacunaCompletedDelegate Is Nothing) Then
            Me.onGK_ZatvaranjeRacunaCompletedDelegate = AddressOf Me.OnGK_ZatvaranjeRacunaCompleted
        End If
        ' The order of this array defines the slots that OnBeginGK_ZatvaranjeRacuna reads.
        ' Reordering it without changing that method shifts every argument.
        MyBase.InvokeAsync(Me.onBeginGK_ZatvaranjeRacunaDelegate, New Object() {FirmaID, naDan, xNizPartnera, isKupci, isIOS, bSamoNule, isPoDok, Knjizeno, BrojDana, isKamate, sMessage}, Me.onEndGK_ZatvaranjeRacunaDelegate, Me.onGK_ZatvaranjeRacunaCompletedDelegate, userState)
    End Sub
    
    Public Function GK_Rucno_Partneri(ByVal FirmaID As String, ByVal sTip As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_Rucno_Partneri
        ' Blocking call with two string inputs and no message output.
        Return MyBase.Channel.GK_Rucno_Partneri(FirmaID, sTip)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGK_Rucno_Partneri(ByVal FirmaID As String, ByVal sTip As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_Rucno_Partneri
        ' Begin half of the pair. The matching End takes only the IAsyncResult.
        Return MyBase.Channel.BeginGK_Rucno_Partneri(FirmaID, sTip, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGK_Rucno_Partneri(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_Rucno_Partneri
        Return MyBase.Channel.EndGK_Rucno_Partneri(result)
    End Function
    
    ''' <summary>
    ''' Slots 0 and 1 of the array from GK_Rucno_PartneriAsync are FirmaID and sTip.
    ''' </summary>
    Private Function OnBeginGK_Rucno_Partneri(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim sTip As String = CType(inValues(1),String)
        Return Me.BeginGK_Rucno_Partneri(FirmaID, sTip, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate that builds a one-element Results array.
    ''' </summary>
    Private Function OnEndGK_Rucno_Partneri(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataSet = Me.EndGK_Rucno_Partneri(result)
        ' No ByRef output here, so the DataSet is the only element.
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGK_Rucno_PartneriCompleted(ByVal state As Object)
        ' Raises GK_Rucno_PartneriCompleted only when a handler is attached.
        If (Not (Me.GK_Rucno_PartneriCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            ' Results here is {DataSet}, with the DataSet at index 0.
            RaiseEvent GK_Rucno_PartneriCompleted(Me, New GK_Rucno_PartneriCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Short overload that sends Nothing as userState.
    ''' </summary>
    Public Overloads Sub GK_Rucno_PartneriAsync(ByVal FirmaID As String, ByVal sTip As String)
        Me.GK_Rucno_PartneriAsync(FirmaID, sTip, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use, then starts the call through InvokeAsync.
    ''' </summary>
    Public Overloads Sub GK_Rucno_PartneriAsync(ByVal FirmaID As String, ByVal sTip As String, ByVal userState As Object)
        If (Me.onBeginGK_Rucno_PartneriDelegate Is Nothing) Then
            Me.onBeginGK_Rucno_PartneriDelegate = AddressOf Me.OnBeginGK_Rucno_Partneri
        End If
        If (Me.onEndGK_Rucno_PartneriDelegate Is Nothing) Then
            Me.onEndGK_Rucno_PartneriDelegate = AddressOf Me.OnEndGK_Rucno_Partneri
        End If
        If (Me.onGK_Rucno_PartneriCompletedDelegate Is Nothing) Then
            Me.onGK_Rucno_PartneriCompletedDelegate = AddressOf Me.OnGK_Rucno_PartneriCompleted
        End If
        ' Two-slot array, read back by OnBeginGK_Rucno_Partneri in the same order.
        MyBase.InvokeAsync(Me.onBeginGK_Rucno_PartneriDelegate, New Object() {FirmaID, sTip}, Me.onEndGK_Rucno_PartneriDelegate, Me.onGK_Rucno_PartneriCompletedDelegate, userState)
    End Sub
    
    Public Function GK_Rucno_Racuni(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal SamoOtvoreniRacuni As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_Rucno_Racuni
        ' Same shape as the other message operations: the inputs first, then sMessage ByRef last.
        Return MyBase.Channel.GK_Rucno_Racuni(FirmaID, xNizPartnera, isKupci, SamoOtvoreniRacuni, sMessage)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGK_Rucno_Racuni(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal SamoOtvoreniRacuni As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_Rucno_Racuni
        ' sMessage sits between the four inputs and callback, the same order as in the blocking
        ' method.
        Return MyBase.Channel.BeginGK_Rucno_Racuni(FirmaID, xNizPartnera, isKupci, SamoOtvoreniRacuni, sMessage, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGK_Rucno_Racuni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_Rucno_Racuni
        ' sMessage comes before result, as in the other End methods that return a message.
        Return MyBase.Channel.EndGK_Rucno_Racuni(sMessage, result)
    End Function
    
    ''' <summary>
    ''' Slots are 0 FirmaID, 1 xNizPartnera, 2 isKupci, 3 SamoOtvoreniRacuni and 4 sMessage.
    ''' </summary>
    Private Function OnBeginGK_Rucno_Racuni(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim xNizPartnera As String = CType(inValues(1),String)
        Dim isKupci As Boolean = CType(inValues(2),Boolean)
        Dim SamoOtvoreniRacuni As Boolean = CType(inValues(3),Boolean)
        ' A local copy, so the message returned by the service arrives only through
        ' OnEndGK_Rucno_Racuni.
        Dim sMessage As String = CType(inValues(4),String)
        Return Me.BeginGK_Rucno_Racuni(FirmaID, xNizPartnera, isKupci, SamoOtvoreniRacuni, sMessage, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate that builds the two-element Results array for GK_Rucno_Racuni.
    ''' </summary>
    Private Function OnEndGK_Rucno_Racuni(ByVal result As System.IAsyncResult) As Object()
        ' Assigned only so it can be passed ByRef; EndGK_Rucno_Racuni overwrites it.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As System.Data.DataSet = Me.EndGK_Rucno_Racuni(sMessage, result)
        ' Message first, then DataSet. The completed event args receive this array as is.
        Return New Object() {sMessage, retVal}
    End Function
    
    Private Sub OnGK_Rucno_RacuniCompleted(ByVal state As Object)
        ' When no handler is attached, the result and any error are discarded.
        If (Not (Me.GK_Rucno_RacuniCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent GK_Rucno_RacuniCompleted(Me, New GK_Rucno_RacuniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Short overload that forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GK_Rucno_RacuniAsync(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal SamoOtvoreniRacuni As Boolean, ByVal sMessage As String)
        Me.GK_Rucno_RacuniAsync(FirmaID, xNizPartnera, isKupci, SamoOtvoreniRacuni, sMessage, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Event-based entry point. The call's outcome arrives only through GK_Rucno_RacuniCompleted.
    ''' </summary>
    Public Overloads Sub GK_Rucno_RacuniAsync(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal isKupci As Boolean, ByVal SamoOtvoreniRacuni As Boolean, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginGK_Rucno_RacuniDelegate Is Nothing) Then
            Me.onBeginGK_Rucno_RacuniDelegate = AddressOf Me.OnBeginGK_Rucno_Racuni
        End If
        If (Me.onEndGK_Rucno_RacuniDelegate Is Nothing) Then
            Me.onEndGK_Rucno_RacuniDelegate = AddressOf Me.OnEndGK_Rucno_Racuni
        End If
        If (Me.onGK_Rucno_RacuniCompletedDelegate Is Nothing) Then
            Me.onGK_Rucno_RacuniCompletedDelegate = AddressOf Me.OnGK_Rucno_RacuniCompleted
        End If
        ' Five-slot array in which sMessage has to stay last, because OnBeginGK_Rucno_Racuni reads
        ' it from slot 4.
        MyBase.InvokeAsync(Me.onBeginGK_Rucno_RacuniDelegate, New Object() {FirmaID, xNizPartnera, isKupci, SamoOtvoreniRacuni, sMessage}, Me.onEndGK_Rucno_RacuniDelegate, Me.onGK_Rucno_RacuniCompletedDelegate, userState)
    End Sub
    
    Public Function GK_Rucno_Uplate_Vezane(ByVal FirmaID As String, ByVal VezniID As Integer, ByVal isKupci As Boolean) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_Rucno_Uplate_Vezane
        ' Blocking call. VezniID is an Integer passed straight through to the service.
        Return MyBase.Channel.GK_Rucno_Uplate_Vezane(FirmaID, VezniID, isKupci)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGK_Rucno_Uplate_Vezane(ByVal FirmaID As String, ByVal VezniID As Integer, ByVal isKupci As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_Rucno_Uplate_Vezane
        ' Begin half; EndGK_Rucno_Uplate_Vezane must later be called with the IAsyncResult
        ' returned here.
        Return MyBase.Channel.BeginGK_Rucno_Uplate_Vezane(FirmaID, VezniID, isKupci, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the call finishes, and throws any fault the service reported.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGK_Rucno_Uplate_Vezane(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_Rucno_Uplate_Vezane
        Return MyBase.Channel.EndGK_Rucno_Uplate_Vezane(result)
    End Function
    
    ''' <summary>
    ''' Slots 0 to 2 are FirmaID, VezniID and isKupci, matching the array in
    ''' GK_Rucno_Uplate_VezaneAsync.
    ''' </summary>
    Private Function OnBeginGK_Rucno_Uplate_Vezane(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        ' VezniID was boxed as an Integer at slot 1 and is converted back here.
        Dim VezniID As Integer = CType(inValues(1),Integer)
        Dim isKupci As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginGK_Rucno_Uplate_Vezane(FirmaID, VezniID, isKupci, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End delegate that wraps the DataSet in a one-element Results array.
    ''' </summary>
    Private Function OnEndGK_Rucno_Uplate_Vezane(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataSet = Me.EndGK_Rucno_Uplate_Vezane(result)
        ' The DataSet is the only element; this operation returns no message.
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGK_Rucno_Uplate_VezaneCompleted(ByVal state As Object)
        ' Raises GK_Rucno_Uplate_VezaneCompleted only if a handler is subscribed.
        If (Not (Me.GK_Rucno_Uplate_VezaneCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent GK_Rucno_Uplate_VezaneCompleted(Me, New GK_Rucno_Uplate_VezaneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Short overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GK_Rucno_Uplate_VezaneAsync(ByVal FirmaID As String, ByVal VezniID As Integer, ByVal isKupci As Boolean)
        Me.GK_Rucno_Uplate_VezaneAsync(FirmaID, VezniID, isKupci, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Sets up the delegates on first use and then calls InvokeAsync, the same sequence as the
    ''' other operations.
    ''' </summary>
    Public Overloads Sub GK_Rucno_Uplate_VezaneAsync(ByVal FirmaID As String, ByVal VezniID As Integer, ByVal isKupci As Boolean, ByVal userState As Object)
        If (Me.onBeginGK_Rucno_Uplate_VezaneDelegate Is Nothing) Then
            Me.onBeginGK_Rucno_Uplate_VezaneDelegate = AddressOf Me.OnBeginGK_Rucno_Uplate_Vezane
        End If
        If (Me.onEndGK_Rucno_Uplate_VezaneDelegate Is Nothing) Then
            Me.onEndGK_Rucno_Uplate_VezaneDelegate = AddressOf Me.OnEndGK_Rucno_Uplate_Vezane
        End If
        If (Me.onGK_Rucno_Uplate_VezaneCompletedDelegate Is Nothing) Then
            Me.onGK_Rucno_Uplate_VezaneCompletedDelegate = AddressOf Me.OnGK_Rucno_Uplate_VezaneCompleted
        End If
        ' Three-slot array in the order that OnBeginGK_Rucno_Uplate_Vezane reads it.
        MyBase.InvokeAsync(Me.onBeginGK_Rucno_Uplate_VezaneDelegate, New Object() {FirmaID, VezniID, isKupci}, Me.onEndGK_Rucno_Uplate_VezaneDelegate, Me.onGK_Rucno_Uplate_VezaneCompletedDelegate, userState)
    End Sub
    
    Public Function GK_Rucno_Uplate_Slobodne(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_Rucno_Uplate_Slobodne
        ' Same inputs as GK_Rucno_Uplate_Vezane, except that the second position is a String
        ' rather than an Integer.
        Return MyBase.Channel.GK_Rucno_Uplate_Slobodne(FirmaID, Partner, isKupci)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGK_Rucno_Uplate_Slobodne(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_Rucno_Uplate_Slobodne
        ' Begin half; it pairs with EndGK_Rucno_Uplate_Slobodne.
        Return MyBase.Channel.BeginGK_Rucno_Uplate_Slobodne(FirmaID, Partner, isKupci, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGK_Rucno_Uplate_Slobodne(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_Rucno_Uplate_Slobodne
        ' Blocks until the call finishes and throws any fault the service reported.
        Return MyBase.Channel.EndGK_Rucno_Uplate_Slobodne(result)
    End Function
    
    ''' <summary>
    ''' Slots 0 to 2 are FirmaID, Partner and isKupci.
    ''' </summary>
    Private Function OnBeginGK_Rucno_Uplate_Slobodne(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim Partner As String = CType(inValues(1),String)
        Dim isKupci As Boolean = CType(inValues(2),Boolean)
        Return Me.BeginGK_Rucno_Uplate_Slobodne(FirmaID, Partner, isKupci, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Single-element Results, as for the other operations that have no message.
    ''' </summary>
    Private Function OnEndGK_Rucno_Uplate_Slobodne(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataSet = Me.EndGK_Rucno_Uplate_Slobodne(result)
        ' The DataSet is the only element; this operation returns no message.
        Return New Object() {retVal}
    End Function
    
    Private Sub OnGK_Rucno_Uplate_SlobodneCompleted(ByVal state As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.GK_Rucno_Uplate_SlobodneCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent GK_Rucno_Uplate_SlobodneCompleted(Me, New GK_Rucno_Uplate_SlobodneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Short overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GK_Rucno_Uplate_SlobodneAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean)
        Me.GK_Rucno_Uplate_SlobodneAsync(FirmaID, Partner, isKupci, CType(Nothing,Object))
    End Sub
    
    ''' <summary>
    ''' Main entry point. It returns after starting the call, and the result comes through
    ''' GK_Rucno_Uplate_SlobodneCompleted.
    ''' </summary>
    Public Overloads Sub GK_Rucno_Uplate_SlobodneAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean, ByVal userState As Object)
        If (Me.onBeginGK_Rucno_Uplate_SlobodneDelegate Is Nothing) Then
            Me.onBeginGK_Rucno_Uplate_SlobodneDelegate = AddressOf Me.OnBeginGK_Rucno_Uplate_Slobodne
        End If
        If (Me.onEndGK_Rucno_Uplate_SlobodneDelegate Is Nothing) Then
            Me.onEndGK_Rucno_Uplate_SlobodneDelegate = AddressOf Me.OnEndGK_Rucno_Uplate_Slobodne
        End If
        If (Me.onGK_Rucno_Uplate_SlobodneCompletedDelegate Is Nothing) Then
            Me.onGK_Rucno_Uplate_SlobodneCompletedDelegate = AddressOf Me.OnGK_Rucno_Uplate_SlobodneCompleted
        End If
        ' The array order has to match the slots read in OnBeginGK_Rucno_Uplate_Slobodne.
        MyBase.InvokeAsync(Me.onBeginGK_Rucno_Uplate_SlobodneDelegate, New Object() {FirmaID, Partner, isKupci}, Me.onEndGK_Rucno_Uplate_SlobodneDelegate, Me.onGK_Rucno_Uplate_SlobodneCompletedDelegate, userState)
    End Sub
    
End Class
End Namespace
