' Client proxy for the ICloudPrenos service contract, exposing three remote operations in three
' calling styles each: a blocking call, a Begin/End pair, and an event-based XxxAsync method with
' a matching Completed event. The blocking and Begin/End members pass straight through to the
' channel that ClientBase creates. The event-based path hands ClientBase.InvokeAsync an argument
' array and three delegates for that operation. The Begin delegate unpacks the array and starts
' the call, and the End delegate finishes it and packs the results into an array. The completion
' callback turns the base class's result into the operation's event. Those delegates are the only
' state the class keeps; each is created on first use and kept for the client's lifetime.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CloudPrenos
    
    ''' <summary>
    ''' Every public operation goes through the base class's channel or its InvokeAsync, so
    ''' ClientBase governs the endpoint, the binding and the channel lifetime (Open, Close, Abort).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudPrenosClient
        Inherits System.ServiceModel.ClientBase(Of ICloudPrenos)
        Implements ICloudPrenos
        
        ''' <summary>
        ''' Begin, End and completion delegates for PrenosElviLin. Each stays Nothing until the
        ''' first PrenosElviLinAsync call creates it, and later calls on this client reuse that
        ''' instance.
        ''' </summary>
        Private onBeginPrenosElviLinDelegate As System.ServiceModel.ClientBase(Of ICloudPrenos).BeginOperationDelegate
        
        Private onEndPrenosElviLinDelegate As System.ServiceModel.ClientBase(Of ICloudPrenos).EndOperationDelegate
        
        Private onPrenosElviLinCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The same three-delegate set for Garrelia_Popravke, filled lazily by
        ''' Garrelia_PopravkeAsync.
        ''' </summary>
        Private onBeginGarrelia_PopravkeDelegate As System.ServiceModel.ClientBase(Of ICloudPrenos).BeginOperationDelegate
        
        Private onEndGarrelia_PopravkeDelegate As System.ServiceModel.ClientBase(Of ICloudPrenos).EndOperationDelegate
        
        Private onGarrelia_PopravkeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The same three-delegate set for Alveria_Popravke, filled lazily by
        ''' Alveria_PopravkeAsync.
        ''' </summary>
        Private onBeginAlveria_PopravkeDelegate As System.ServiceModel.ClientBase(Of ICloudPrenos).BeginOperationDelegate
        
        Private onEndAlveria_PopravkeDelegate As System.ServiceModel.ClientBase(Of ICloudPrenos).EndOperationDelegate
        
        Private onAlveria_PopravkeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' With no configuration name, the base class looks for the endpoint configured for
        ''' ICloudPrenos in the application's configuration file.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration and takes its binding, behaviour and
        ''' address from there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviour of the named endpoint but sends to the given address
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because the binding and the address both come from the
        ''' caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raised when a PrenosElviLinAsync call finishes, whether it returned or failed, and only
        ''' if a handler is attached at that moment.
        ''' </summary>
        Public Event PrenosElviLinCompleted As System.EventHandler(Of PrenosElviLinCompletedEventArgs)
        
        Public Event Garrelia_PopravkeCompleted As System.EventHandler(Of Garrelia_PopravkeCompletedEventArgs)
        
        Public Event Alveria_PopravkeCompleted As System.EventHandler(Of Alveria_PopravkeCompletedEventArgs)
        
        ''' <summary>
        ''' Blocking call. The service's reply string is the return value, and the ByRef sMessage
        ''' receives the message value the service sends back.
        ''' </summary>
        Public Function PrenosElviLin(ByVal FirmaID As String, ByVal data() As Byte, ByVal isSif As Boolean, ByVal isGK As Boolean, ByVal isSS As Boolean, ByVal isArtikli As Boolean, ByVal Trunc As Short, ByVal isKrediti As Boolean, ByVal isPologPazara As Boolean, ByVal isKUFBalagajna As Boolean, ByVal PartnerBlagajna As String, ByVal isRobno As Boolean, ByVal isRobnoOstalo As Boolean, ByVal NacinRobno As Short, ByRef sMessage As String) As String Implements ICloudPrenos.PrenosElviLin
            Return MyBase.Channel.PrenosElviLin(FirmaID, data, isSif, isGK, isSS, isArtikli, Trunc, isKrediti, isPologPazara, isKUFBalagajna, PartnerBlagajna, isRobno, isRobnoOstalo, NacinRobno, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. Read the return value and sMessage from
        ''' EndPrenosElviLin with the IAsyncResult returned here, not from this call's ByRef
        ''' argument. The callback runs once the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrenosElviLin(ByVal FirmaID As String, ByVal data() As Byte, ByVal isSif As Boolean, ByVal isGK As Boolean, ByVal isSS As Boolean, ByVal isArtikli As Boolean, ByVal Trunc As Short, ByVal isKrediti As Boolean, ByVal isPologPazara As Boolean, ByVal isKUFBalagajna As Boolean, ByVal PartnerBlagajna As String, ByVal isRobno As Boolean, ByVal isRobnoOstalo As Boolean, ByVal NacinRobno As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudPrenos.BeginPrenosElviLin
            Return MyBase.Channel.BeginPrenosElviLin(FirmaID, data, isSif, isGK, isSS, isArtikli, Trunc, isKrediti, isPologPazara, isKUFBalagajna, PartnerBlagajna, isRobno, isRobnoOstalo, NacinRobno, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult that BeginPrenosElviLin returned on this client. It waits
        ''' if the reply has not yet arrived, and a service fault surfaces here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrenosElviLin(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements ICloudPrenos.EndPrenosElviLin
            Return MyBase.Channel.EndPrenosElviLin(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array built in the full PrenosElviLinAsync overload. Indexes 0 to 14 follow
        ''' that array's order exactly. Adding, removing or reordering a parameter must change both
        ''' places together, or a CType here fails or picks up the wrong value.
        ''' </summary>
        Private Function OnBeginPrenosElviLin(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim data() As Byte = CType(inValues(1),Byte())
            Dim isSif As Boolean = CType(inValues(2),Boolean)
            Dim isGK As Boolean = CType(inValues(3),Boolean)
            Dim isSS As Boolean = CType(inValues(4),Boolean)
            Dim isArtikli As Boolean = CType(inValues(5),Boolean)
            Dim Trunc As Short = CType(inValues(6),Short)
            Dim isKrediti As Boolean = CType(inValues(7),Boolean)
            Dim isPologPazara As Boolean = CType(inValues(8),Boolean)
            Dim isKUFBalagajna As Boolean = CType(inValues(9),Boolean)
            Dim PartnerBlagajna As String = CType(inValues(10),String)
            Dim isRobno As Boolean = CType(inValues(11),Boolean)
            Dim isRobnoOstalo As Boolean = CType(inValues(12),Boolean)
            Dim NacinRobno As Short = CType(inValues(13),Short)
            Dim sMessage As String = CType(inValues(14),String)
            Return Me.BeginPrenosElviLin(FirmaID, data, isSif, isGK, isSS, isArtikli, Trunc, isKrediti, isPologPazara, isKUFBalagajna, PartnerBlagajna, isRobno, isRobnoOstalo, NacinRobno, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Results array is ordered sMessage, then the return value: index 0 is the message and
        ''' index 1 is the reply string. PrenosElviLinCompletedEventArgs receives this array as it
        ''' is.
        ''' </summary>
        Private Function OnEndPrenosElviLin(ByVal result As System.IAsyncResult) As Object()
            ' sMessage starts as Nothing, from the base class helper, because the ByRef argument
            ' to EndPrenosElviLin needs an initialised variable; EndPrenosElviLin then overwrites
            ' it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As String = Me.EndPrenosElviLin(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs as the base class's SendOrPostCallback, on the synchronisation context captured
        ''' when the call started. It tests the event's hidden backing field, so when no handler is
        ''' attached nothing is raised and the outcome is dropped, including any error.
        ''' </summary>
        Private Sub OnPrenosElviLinCompleted(ByVal state As Object)
            If (Not (Me.PrenosElviLinCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudPrenos).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudPrenos).InvokeAsyncCompletedEventArgs)
                ' A failure in the End delegate reaches the handler as e.Error instead of being
                ' thrown, so a handler must check Error before it reads results.
                RaiseEvent PrenosElviLinCompleted(Me, New PrenosElviLinCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState, so handlers get Nothing in UserState and cannot use it to
        ''' tell concurrent calls apart. sMessage is only sent here; the message the service returns
        ''' comes back in the event's results.
        ''' </summary>
        Public Overloads Sub PrenosElviLinAsync(ByVal FirmaID As String, ByVal data() As Byte, ByVal isSif As Boolean, ByVal isGK As Boolean, ByVal isSS As Boolean, ByVal isArtikli As Boolean, ByVal Trunc As Short, ByVal isKrediti As Boolean, ByVal isPologPazara As Boolean, ByVal isKUFBalagajna As Boolean, ByVal PartnerBlagajna As String, ByVal isRobno As Boolean, ByVal isRobnoOstalo As Boolean, ByVal NacinRobno As Short, ByVal sMessage As String)
            Me.PrenosElviLinAsync(FirmaID, data, isSif, isGK, isSS, isArtikli, Trunc, isKrediti, isPologPazara, isKUFBalagajna, PartnerBlagajna, isRobno, isRobnoOstalo, NacinRobno, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub PrenosElviLinAsync(ByVal FirmaID As String, ByVal data() As Byte, ByVal isSif As Boolean, ByVal isGK As Boolean, ByVal isSS As Boolean, ByVal isArtikli As Boolean, ByVal Trunc As Short, ByVal isKrediti As Boolean, ByVal isPologPazara As Boolean, ByVal isKUFBalagajna As Boolean, ByVal PartnerBlagajna As String, ByVal isRobno As Boolean, ByVal isRobnoOstalo As Boolean, ByVal NacinRobno As Short, ByVal sMessage As String, ByVal userState As Object)
            ' Delegates are built on the first call only and then reused, so repeated calls
            ' allocate no new delegates.
            If (Me.onBeginPrenosElviLinDelegate Is Nothing) Then
                Me.onBeginPrenosElviLinDelegate = New System.ServiceModel.ClientBase(Of ICloudPrenos).BeginOperationDelegate(AddressOf Me.OnBeginPrenosElviLin)
            End If
            If (Me.onEndPrenosElviLinDelegate Is Nothing) Then
                Me.onEndPrenosElviLinDelegate = New System.ServiceModel.ClientBase(Of ICloudPrenos).EndOperationDelegate(AddressOf Me.OnEndPrenosElviLin)
            End If
            If (Me.onPrenosElviLinCompletedDelegate Is Nothing) Then
                Me.onPrenosElviLinCompletedDelegate = New System.Threading.SendOrPostCallback(AddressOf Me.OnPrenosElviLinCompleted)
            End If
            ' This array's order is the contract with OnBeginPrenosElviLin. The three delegates
            ' let the base class start the call, finish it, and report the outcome.
            MyBase.InvokeAsync(Me.onBeginPrenosElviLinDelegate, New Object() {FirmaID, data, isSif, isGK, isSS, isArtikli, Trunc, isKrediti, isPologPazara, isKUFBalagajna, PartnerBlagajna, isRobno, isRobnoOstalo, NacinRobno, sMessage}, Me.onEndPrenosElviLinDelegate, Me.onPrenosElviLinCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that holds the caller's thread until the service's string reply or a fault
        ''' arrives.
        ''' </summary>
        Public Function Garrelia_Popravke(ByVal FirmaID As String, ByVal Token As String) As String Implements ICloudPrenos.Garrelia_Popravke
            Return MyBase.Channel.Garrelia_Popravke(FirmaID, Token)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGarrelia_Popravke(ByVal FirmaID As String, ByVal Token As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudPrenos.BeginGarrelia_Popravke
            Return MyBase.Channel.BeginGarrelia_Popravke(FirmaID, Token, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult that BeginGarrelia_Popravke returned on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGarrelia_Popravke(ByVal result As System.IAsyncResult) As String Implements ICloudPrenos.EndGarrelia_Popravke
            Return MyBase.Channel.EndGarrelia_Popravke(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and Token from index 1 of the array built in
        ''' Garrelia_PopravkeAsync.
        ''' </summary>
        Private Function OnBeginGarrelia_Popravke(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Token As String = CType(inValues(1),String)
            Return Me.BeginGarrelia_Popravke(FirmaID, Token, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single-element Results array, with the reply string at index 0.
        ''' </summary>
        Private Function OnEndGarrelia_Popravke(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGarrelia_Popravke(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same rule as for PrenosElviLin: with no handler attached, the outcome is dropped.
        ''' </summary>
        Private Sub OnGarrelia_PopravkeCompleted(ByVal state As Object)
            If (Not (Me.Garrelia_PopravkeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudPrenos).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudPrenos).InvokeAsyncCompletedEventArgs)
                RaiseEvent Garrelia_PopravkeCompleted(Me, New Garrelia_PopravkeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completed event's UserState is Nothing.
        ''' </summary>
        Public Overloads Sub Garrelia_PopravkeAsync(ByVal FirmaID As String, ByVal Token As String)
            Me.Garrelia_PopravkeAsync(FirmaID, Token, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array order FirmaID, Token must match the indexes read in OnBeginGarrelia_Popravke.
        ''' </summary>
        Public Overloads Sub Garrelia_PopravkeAsync(ByVal FirmaID As String, ByVal Token As String, ByVal userState As Object)
            If (Me.onBeginGarrelia_PopravkeDelegate Is Nothing) Then
                Me.onBeginGarrelia_PopravkeDelegate = New System.ServiceModel.ClientBase(Of ICloudPrenos).BeginOperationDelegate(AddressOf Me.OnBeginGarrelia_Popravke)
            End If
            If (Me.onEndGarrelia_PopravkeDelegate Is Nothing) Then
                Me.onEndGarrelia_PopravkeDelegate = New System.ServiceModel.ClientBase(Of ICloudPrenos).EndOperationDelegate(AddressOf Me.OnEndGarrelia_Popravke)
            End If
            If (Me.onGarrelia_PopravkeCompletedDelegate Is Nothing) Then
                Me.onGarrelia_PopravkeCompletedDelegate = New System.Threading.SendOrPostCallback(AddressOf Me.OnGarrelia_PopravkeCompleted)
            End If
            MyBase.InvokeAsync(Me.onBeginGarrelia_PopravkeDelegate, New Object() {FirmaID, Token}, Me.onEndGarrelia_PopravkeDelegate, Me.onGarrelia_PopravkeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as Garrelia_Popravke, taking FirmaID and Token and returning a string, but
        ''' bound to the contract's own Alveria_Popravke operation.
        ''' </summary>
        Public Function Alveria_Popravke(ByVal FirmaID As String, ByVal Token As String) As String Implements ICloudPrenos.Alveria_Popravke
            Return MyBase.Channel.Alveria_Popravke(FirmaID, Token)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAlveria_Popravke(ByVal FirmaID As String, ByVal Token As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudPrenos.BeginAlveria_Popravke
            Return MyBase.Channel.BeginAlveria_Popravke(FirmaID, Token, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndAlveria_Popravke(ByVal result As System.IAsyncResult) As String Implements ICloudPrenos.EndAlveria_Popravke
            Return MyBase.Channel.EndAlveria_Popravke(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is Token, as packed by Alveria_PopravkeAsync.
        ''' </summary>
        Private Function OnBeginAlveria_Popravke(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Token As String = CType(inValues(1),String)
            Return Me.BeginAlveria_Popravke(FirmaID, Token, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results carries only the reply string, at index 0.
        ''' </summary>
        Private Function OnEndAlveria_Popravke(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndAlveria_Popravke(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Alveria_PopravkeCompleted only when a handler is attached; otherwise the result
        ''' or error is discarded.
        ''' </summary>
        Private Sub OnAlveria_PopravkeCompleted(ByVal state As Object)
            If (Not (Me.Alveria_PopravkeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudPrenos).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudPrenos).InvokeAsyncCompletedEventArgs)
                RaiseEvent Alveria_PopravkeCompleted(Me, New Alveria_PopravkeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completed event's UserState is Nothing.
        ''' </summary>
        Public Overloads Sub Alveria_PopravkeAsync(ByVal FirmaID As String, ByVal Token As String)
            Me.Alveria_PopravkeAsync(FirmaID, Token, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array order FirmaID, Token must match the indexes read in OnBeginAlveria_Popravke.
        ''' </summary>
        Public Overloads Sub Alveria_PopravkeAsync(ByVal FirmaID As String, ByVal Token As String, ByVal userState As Object)
            ' Delegates are created on first use and then reused, as for the other two operations.
            If (Me.onBeginAlveria_PopravkeDelegate Is Nothing) Then
                Me.onBeginAlveria_PopravkeDelegate = New System.ServiceModel.ClientBase(Of ICloudPrenos).BeginOperationDelegate(AddressOf Me.OnBeginAlveria_Popravke)
            End If
            If (Me.onEndAlveria_PopravkeDelegate Is Nothing) Then
                Me.onEndAlveria_PopravkeDelegate = New System.ServiceModel.ClientBase(Of ICloudPrenos).EndOperationDelegate(AddressOf Me.OnEndAlveria_Popravke)
            End If
            If (Me.onAlveria_PopravkeCompletedDelegate Is Nothing) Then
                Me.onAlveria_PopravkeCompletedDelegate = New System.Threading.SendOrPostCallback(AddressOf Me.OnAlveria_PopravkeCompleted)
            End If
            MyBase.InvokeAsync(Me.onBeginAlveria_PopravkeDelegate, New Object() {FirmaID, Token}, Me.onEndAlveria_PopravkeDelegate, Me.onAlveria_PopravkeCompletedDelegate, userState)
        End Sub
    End Class
    
End Namespace
