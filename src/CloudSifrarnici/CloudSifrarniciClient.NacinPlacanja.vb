' Part of a WCF client class that forwards calls for several CloudSifrarnici operations to the
' channel held by ClientBase, in up to three shapes: a direct synchronous call, a Begin/End pair,
' and an event-based XAsync method. For the event-based shape, XAsync packs its arguments into an
' Object array and passes it to ClientBase.InvokeAsync. InvokeAsync hands that array to OnBeginX,
' which unpacks it and calls BeginX; when the call finishes, OnEndX calls EndX and packs the
' outputs into a new array, which OnXCompleted wraps into typed event args before raising
' XCompleted. The Snimi operations wrap FirmaID, isNew and DSS in a SifReq3 and unwrap a SifResp3
' into ByRef outputs. Import_KursnaLista instead runs its synchronous method on a delegate, and
' the only state shared across calls is a trio of lazily cached delegates per operation.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.CodeDom.Compiler
Imports System.ComponentModel

Namespace CloudSifrarnici
    
    Partial Public Class CloudSifrarniciClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
        Implements LineWin.CloudSifrarnici.ICloudSifrarnici
        
        ''' <summary>
        ''' Unwraps the SifResp3Str returned by the contract's End method: the message goes out
        ''' through sMessage and noviString is the return value, so callers get both without
        ''' touching the response type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_CarinskeTarife(ByVal result As System.IAsyncResult, ByRef sMessage As String) As String
            ' Casting Me to the contract selects the interface implementation, which takes only
            ' the IAsyncResult. That avoids binding back to this two-argument overload. The result
            ' must come from the matching Begin call.
            Dim retVal As LineWin.CloudSifrarnici.SifResp3Str = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_CarinskeTarife(result)
            sMessage = retVal.sMessage
            Return retVal.noviString
        End Function
        
        ''' <summary>
        ''' Runs inside InvokeAsync; the array order FirmaID, isNew, DSS is fixed by
        ''' Snimi_CarinskeTarifeAsync, and CType would fail at run time if a caller put values in a
        ''' different order or type.
        ''' </summary>
        Private Function OnBeginSnimi_CarinskeTarife(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            ' Passes on the callback and asyncState that InvokeAsync supplied, so ClientBase can
            ' tell when the call ends and run OnEndSnimi_CarinskeTarife.
            Return Me.BeginSnimi_CarinskeTarife(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync once the channel call is done; anything the End call throws is
        ''' caught by ClientBase and reported as e.Error instead of e.Results.
        ''' </summary>
        Private Function OnEndSnimi_CarinskeTarife(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default, here Nothing, which
            ' only initialises the variable before it is passed ByRef; the End call overwrites it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndSnimi_CarinskeTarife(result, sMessage)
            ' The completed event args are built from this array as it stands, so any reader that
            ' indexes it depends on the order message first, returned string second.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Receives the InvokeAsyncCompletedEventArgs that ClientBase built from
        ''' OnEndSnimi_CarinskeTarife's array and raises the typed event with the same results,
        ''' error, cancel flag and user state.
        ''' </summary>
        Private Sub OnSnimi_CarinskeTarifeCompleted(ByVal state As Object)
            ' Snimi_CarinskeTarifeCompletedEvent is the event's hidden backing field; when no
            ' handler is attached, no args object is built and nothing is raised.
            If (Not (Me.Snimi_CarinskeTarifeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_CarinskeTarifeCompleted(Me, New Snimi_CarinskeTarifeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that passes Nothing as userState; a caller who starts several calls at once
        ''' can use the other overload to tell the completions apart.
        ''' </summary>
        Public Overloads Sub Snimi_CarinskeTarifeAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_CarinskeTarifeAsync(FirmaID, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegates are created on first use and kept in fields, so repeated calls reuse
        ''' the same instances rather than binding new ones each time.
        ''' </summary>
        Public Overloads Sub Snimi_CarinskeTarifeAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_CarinskeTarifeDelegate Is Nothing) Then
                Me.onBeginSnimi_CarinskeTarifeDelegate = AddressOf Me.OnBeginSnimi_CarinskeTarife
            End If
            If (Me.onEndSnimi_CarinskeTarifeDelegate Is Nothing) Then
                Me.onEndSnimi_CarinskeTarifeDelegate = AddressOf Me.OnEndSnimi_CarinskeTarife
            End If
            If (Me.onSnimi_CarinskeTarifeCompletedDelegate Is Nothing) Then
                Me.onSnimi_CarinskeTarifeCompletedDelegate = AddressOf Me.OnSnimi_CarinskeTarifeCompleted
            End If
            ' InvokeAsync starts the call and returns at once; results arrive only through the
            ' Snimi_CarinskeTarifeCompleted event. The array order here must match what
            ' OnBeginSnimi_CarinskeTarife reads.
            Me.InvokeAsync(Me.onBeginSnimi_CarinskeTarifeDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_CarinskeTarifeDelegate, Me.onSnimi_CarinskeTarifeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends Firma and ID to the channel unchanged and blocks until the string reply arrives;
        ''' no argument check happens on this side.
        ''' </summary>
        Public Function Brisi_CarinskeTarife(ByVal Firma As String, ByVal ID As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_CarinskeTarife
            Return MyBase.Channel.Brisi_CarinskeTarife(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Thin wrapper over the channel's Begin method; pair each returned IAsyncResult with
        ''' exactly one EndBrisi_CarinskeTarife call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_CarinskeTarife(ByVal Firma As String, ByVal ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_CarinskeTarife
            Return MyBase.Channel.BeginBrisi_CarinskeTarife(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginBrisi_CarinskeTarife finishes, then returns the
        ''' service's string; a fault from the service surfaces here, not at Begin time.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_CarinskeTarife(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_CarinskeTarife
            Return MyBase.Channel.EndBrisi_CarinskeTarife(result)
        End Function
        
        ''' <summary>
        ''' Reads Firma from slot 0 and ID from slot 1, the order Brisi_CarinskeTarifeAsync builds.
        ''' </summary>
        Private Function OnBeginBrisi_CarinskeTarife(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As String = CType(inValues(1),String)
            Return Me.BeginBrisi_CarinskeTarife(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single-element array becomes e.Results for Brisi_CarinskeTarifeCompleted, so the
        ''' reply string sits at index 0.
        ''' </summary>
        Private Function OnEndBrisi_CarinskeTarife(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_CarinskeTarife(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as the other completion handlers: no handlers, no event; otherwise the
        ''' ClientBase args are copied into Brisi_CarinskeTarifeCompletedEventArgs.
        ''' </summary>
        Private Sub OnBrisi_CarinskeTarifeCompleted(ByVal state As Object)
            If (Not (Me.Brisi_CarinskeTarifeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_CarinskeTarifeCompleted(Me, New Brisi_CarinskeTarifeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delegates to the three-argument overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Brisi_CarinskeTarifeAsync(ByVal Firma As String, ByVal ID As String)
            Me.Brisi_CarinskeTarifeAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' First use fills the three cached delegate fields; later calls skip the assignments.
        ''' </summary>
        Public Overloads Sub Brisi_CarinskeTarifeAsync(ByVal Firma As String, ByVal ID As String, ByVal userState As Object)
            If (Me.onBeginBrisi_CarinskeTarifeDelegate Is Nothing) Then
                Me.onBeginBrisi_CarinskeTarifeDelegate = AddressOf Me.OnBeginBrisi_CarinskeTarife
            End If
            If (Me.onEndBrisi_CarinskeTarifeDelegate Is Nothing) Then
                Me.onEndBrisi_CarinskeTarifeDelegate = AddressOf Me.OnEndBrisi_CarinskeTarife
            End If
            If (Me.onBrisi_CarinskeTarifeCompletedDelegate Is Nothing) Then
                Me.onBrisi_CarinskeTarifeCompletedDelegate = AddressOf Me.OnBrisi_CarinskeTarifeCompleted
            End If
            ' Returns before the service answers; handle Brisi_CarinskeTarifeCompleted to get the
            ' reply string or the error.
            Me.InvokeAsync(Me.onBeginBrisi_CarinskeTarifeDelegate, New Object() {Firma, ID}, Me.onEndBrisi_CarinskeTarifeDelegate, Me.onBrisi_CarinskeTarifeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-level entry that takes a ready SifReq3; the friendlier overload below builds
        ''' the request and calls this through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Snimi_Napomene(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Napomene
            Return MyBase.Channel.Snimi_Napomene(request)
        End Function
        
        ''' <summary>
        ''' Packs the three inputs into a SifReq3, sends it, and splits the SifResp3 reply. For
        ''' example, a reply with tmpID 5 and newID 12 sets tmpID to 5 and returns 12, while
        ''' sMessage gets the reply's message.
        ''' </summary>
        Public Function Snimi_Napomene(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String, ByRef tmpID As Integer) As Integer
            ' A fresh request object per call, so concurrent calls never share request state.
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' The interface cast routes to the SifReq3 overload above, which forwards to the
            ' channel and blocks until the reply is in.
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_Napomene(inValue)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Napomene(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Napomene
            Return MyBase.Channel.BeginSnimi_Napomene(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same SifReq3 as the synchronous overload but only starts the call; finish it
        ''' with either EndSnimi_Napomene overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Napomene(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' The callback and asyncState pass through untouched, so the caller's callback sees
            ' its own state in the returned IAsyncResult.
            Return CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_Napomene(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw SifResp3; the three-output overload below is built on top of this.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_Napomene(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Napomene
            Return MyBase.Channel.EndSnimi_Napomene(result)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginSnimi_Napomene call and copies the reply into the two ByRef outputs,
        ''' returning newID like the synchronous overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_Napomene(ByVal result As System.IAsyncResult, ByRef sMessage As String, ByRef tmpID As Integer) As Integer
            ' The cast picks the one-argument End above; without it the call would have to name
            ' the raw-response overload by signature.
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_Napomene(result)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Slots 0 to 2 hold FirmaID, isNew and DSS, in the order Snimi_NapomeneAsync writes them.
        ''' </summary>
        Private Function OnBeginSnimi_Napomene(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_Napomene(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both locals start at their defaults, Nothing and 0, only so they can be passed ByRef;
        ''' the End call fills them.
        ''' </summary>
        Private Function OnEndSnimi_Napomene(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim tmpID As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As Integer = Me.EndSnimi_Napomene(result, sMessage, tmpID)
            ' Order is message, tmpID, newID; with the example reply above the array is the
            ' message, 5, 12, and the completed args receive it as it stands.
            Return New Object() {sMessage, tmpID, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Snimi_NapomeneCompleted only when a handler is attached, copying results, error,
        ''' cancel flag and user state from the ClientBase args.
        ''' </summary>
        Private Sub OnSnimi_NapomeneCompleted(ByVal state As Object)
            If (Not (Me.Snimi_NapomeneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_NapomeneCompleted(Me, New Snimi_NapomeneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Snimi_NapomeneAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_NapomeneAsync(FirmaID, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the begin, end and completion delegates, then starts the call through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub Snimi_NapomeneAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_NapomeneDelegate Is Nothing) Then
                Me.onBeginSnimi_NapomeneDelegate = AddressOf Me.OnBeginSnimi_Napomene
            End If
            If (Me.onEndSnimi_NapomeneDelegate Is Nothing) Then
                Me.onEndSnimi_NapomeneDelegate = AddressOf Me.OnEndSnimi_Napomene
            End If
            If (Me.onSnimi_NapomeneCompletedDelegate Is Nothing) Then
                Me.onSnimi_NapomeneCompletedDelegate = AddressOf Me.OnSnimi_NapomeneCompleted
            End If
            ' Returns at once; the outputs arrive through Snimi_NapomeneCompleted, or the failure
            ' through its Error property.
            Me.InvokeAsync(Me.onBeginSnimi_NapomeneDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_NapomeneDelegate, Me.onSnimi_NapomeneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the two strings passed through unchanged.
        ''' </summary>
        Public Function Brisi_Napomene(ByVal Firma As String, ByVal ID As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_Napomene
            Return MyBase.Channel.Brisi_Napomene(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Starts the delete without waiting; pair it with EndBrisi_Napomene.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_Napomene(ByVal Firma As String, ByVal ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_Napomene
            Return MyBase.Channel.BeginBrisi_Napomene(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call and returns the reply string; a service fault is raised from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_Napomene(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_Napomene
            Return MyBase.Channel.EndBrisi_Napomene(result)
        End Function
        
        ''' <summary>
        ''' Unpacks Firma and ID in the order Brisi_NapomeneAsync put them.
        ''' </summary>
        Private Function OnBeginBrisi_Napomene(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As String = CType(inValues(1),String)
            Return Me.BeginBrisi_Napomene(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply string becomes the only element of e.Results.
        ''' </summary>
        Private Function OnEndBrisi_Napomene(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_Napomene(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips everything when no handler is attached to Brisi_NapomeneCompleted.
        ''' </summary>
        Private Sub OnBrisi_NapomeneCompleted(ByVal state As Object)
            If (Not (Me.Brisi_NapomeneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_NapomeneCompleted(Me, New Brisi_NapomeneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no user state.
        ''' </summary>
        Public Overloads Sub Brisi_NapomeneAsync(ByVal Firma As String, ByVal ID As String)
            Me.Brisi_NapomeneAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses cached delegates after the first call, then hands off to InvokeAsync.
        ''' </summary>
        Public Overloads Sub Brisi_NapomeneAsync(ByVal Firma As String, ByVal ID As String, ByVal userState As Object)
            If (Me.onBeginBrisi_NapomeneDelegate Is Nothing) Then
                Me.onBeginBrisi_NapomeneDelegate = AddressOf Me.OnBeginBrisi_Napomene
            End If
            If (Me.onEndBrisi_NapomeneDelegate Is Nothing) Then
                Me.onEndBrisi_NapomeneDelegate = AddressOf Me.OnEndBrisi_Napomene
            End If
            If (Me.onBrisi_NapomeneCompletedDelegate Is Nothing) Then
                Me.onBrisi_NapomeneCompletedDelegate = AddressOf Me.OnBrisi_NapomeneCompleted
            End If
            ' The Object array order Firma, ID is what OnBeginBrisi_Napomene reads back by index.
            Me.InvokeAsync(Me.onBeginBrisi_NapomeneDelegate, New Object() {Firma, ID}, Me.onEndBrisi_NapomeneDelegate, Me.onBrisi_NapomeneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Raw contract call for Snimi_NacinPlacanja; takes and returns the request and response
        ''' objects directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Snimi_NacinPlacanja(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_NacinPlacanja
            Return MyBase.Channel.Snimi_NacinPlacanja(request)
        End Function
        
        ''' <summary>
        ''' Same unwrapping as the other Snimi operations: sMessage and tmpID go out ByRef and newID
        ''' is the return value.
        ''' </summary>
        Public Function Snimi_NacinPlacanja(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String, ByRef tmpID As Integer) As Integer
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' Blocks on the channel through the interface-implementing overload above.
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_NacinPlacanja(inValue)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            ' Only newID is returned; tmpID reaches the caller solely through the ByRef argument.
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Passes the request straight to the channel's Begin method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_NacinPlacanja(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_NacinPlacanja
            Return MyBase.Channel.BeginSnimi_NacinPlacanja(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds a SifReq3 from the three values and starts the call through the contract method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_NacinPlacanja(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Return CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_NacinPlacanja(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Hands back the whole SifResp3 for a finished call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_NacinPlacanja(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_NacinPlacanja
            Return MyBase.Channel.EndSnimi_NacinPlacanja(result)
        End Function
        
        ''' <summary>
        ''' Finishes the call and spreads the reply over sMessage, tmpID and the return value, so
        ''' callers need not touch SifResp3.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_NacinPlacanja(ByVal result As System.IAsyncResult, ByRef sMessage As String, ByRef tmpID As Integer) As Integer
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_NacinPlacanja(result)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Rebuilds typed arguments from the InvokeAsync array; a wrong type in a slot fails the
        ''' CType here, before anything is sent.
        ''' </summary>
        Private Function OnBeginSnimi_NacinPlacanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_NacinPlacanja(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Default-initialised locals are only carriers for the ByRef outputs of
        ''' EndSnimi_NacinPlacanja.
        ''' </summary>
        Private Function OnEndSnimi_NacinPlacanja(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim tmpID As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As Integer = Me.EndSnimi_NacinPlacanja(result, sMessage, tmpID)
            ' The message, tmpID, newID order matches the other Snimi operations in this class.
            Return New Object() {sMessage, tmpID, retVal}
        End Function
        
        ''' <summary>
        ''' Turns the generic ClientBase completion args into Snimi_NacinPlacanjaCompletedEventArgs,
        ''' raising only when handlers exist.
        ''' </summary>
        Private Sub OnSnimi_NacinPlacanjaCompleted(ByVal state As Object)
            If (Not (Me.Snimi_NacinPlacanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_NacinPlacanjaCompleted(Me, New Snimi_NacinPlacanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No-user-state shorthand.
        ''' </summary>
        Public Overloads Sub Snimi_NacinPlacanjaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_NacinPlacanjaAsync(FirmaID, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates once per client instance and reuses them.
        ''' </summary>
        Public Overloads Sub Snimi_NacinPlacanjaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_NacinPlacanjaDelegate Is Nothing) Then
                Me.onBeginSnimi_NacinPlacanjaDelegate = AddressOf Me.OnBeginSnimi_NacinPlacanja
            End If
            If (Me.onEndSnimi_NacinPlacanjaDelegate Is Nothing) Then
                Me.onEndSnimi_NacinPlacanjaDelegate = AddressOf Me.OnEndSnimi_NacinPlacanja
            End If
            If (Me.onSnimi_NacinPlacanjaCompletedDelegate Is Nothing) Then
                Me.onSnimi_NacinPlacanjaCompletedDelegate = AddressOf Me.OnSnimi_NacinPlacanjaCompleted
            End If
            ' Starts the call without blocking; completion comes through
            ' Snimi_NacinPlacanjaCompleted.
            Me.InvokeAsync(Me.onBeginSnimi_NacinPlacanjaDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_NacinPlacanjaDelegate, Me.onSnimi_NacinPlacanjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete call; the two strings are sent as given.
        ''' </summary>
        Public Function Brisi_NacinPlacanja(ByVal Firma As String, ByVal ID As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_NacinPlacanja
            Return MyBase.Channel.Brisi_NacinPlacanja(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Begin half of the delete; end it with EndBrisi_NacinPlacanja.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_NacinPlacanja(ByVal Firma As String, ByVal ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_NacinPlacanja
            Return MyBase.Channel.BeginBrisi_NacinPlacanja(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the string reply of a finished BeginBrisi_NacinPlacanja call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_NacinPlacanja(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_NacinPlacanja
            Return MyBase.Channel.EndBrisi_NacinPlacanja(result)
        End Function
        
        ''' <summary>
        ''' Firma in slot 0 and ID in slot 1, as Brisi_NacinPlacanjaAsync packs them.
        ''' </summary>
        Private Function OnBeginBrisi_NacinPlacanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As String = CType(inValues(1),String)
            Return Me.BeginBrisi_NacinPlacanja(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the reply string as e.Results index 0.
        ''' </summary>
        Private Function OnEndBrisi_NacinPlacanja(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_NacinPlacanja(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Brisi_NacinPlacanjaCompleted only if someone listens.
        ''' </summary>
        Private Sub OnBrisi_NacinPlacanjaCompleted(ByVal state As Object)
            If (Not (Me.Brisi_NacinPlacanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_NacinPlacanjaCompleted(Me, New Brisi_NacinPlacanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub Brisi_NacinPlacanjaAsync(ByVal Firma As String, ByVal ID As String)
            Me.Brisi_NacinPlacanjaAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub Brisi_NacinPlacanjaAsync(ByVal Firma As String, ByVal ID As String, ByVal userState As Object)
            If (Me.onBeginBrisi_NacinPlacanjaDelegate Is Nothing) Then
                Me.onBeginBrisi_NacinPlacanjaDelegate = AddressOf Me.OnBeginBrisi_NacinPlacanja
            End If
            If (Me.onEndBrisi_NacinPlacanjaDelegate Is Nothing) Then
                Me.onEndBrisi_NacinPlacanjaDelegate = AddressOf Me.OnEndBrisi_NacinPlacanja
            End If
            If (Me.onBrisi_NacinPlacanjaCompletedDelegate Is Nothing) Then
                Me.onBrisi_NacinPlacanjaCompletedDelegate = AddressOf Me.OnBrisi_NacinPlacanjaCompleted
            End If
            ' Returns immediately; the reply or error arrives in the completion event.
            Me.InvokeAsync(Me.onBeginBrisi_NacinPlacanjaDelegate, New Object() {Firma, ID}, Me.onEndBrisi_NacinPlacanjaDelegate, Me.onBrisi_NacinPlacanjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef both ways: its current value is sent and the channel's output is
        ''' written back when the call returns.
        ''' </summary>
        Public Function Import_KursnaLista(ByVal Firma As String, ByRef sMessage As String) As Boolean Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Import_KursnaLista
            Return MyBase.Channel.Import_KursnaLista(Firma, sMessage)
        End Function
        
        ''' <summary>
        ''' The sMessage value given here goes in as input only; BeginInvoke writes nothing back to
        ''' it, so the output must be read from the End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImport_KursnaLista(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginImport_KursnaLista
            ' The call runs as the synchronous operation on a worker thread: Mono's channel takes the first argument
            ' of an End method as its IAsyncResult, and this End lists sMessage first.
            Return New Import_KursnaListaDelegat(AddressOf Me.Import_KursnaLista).BeginInvoke(Firma, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Its signature matches Import_KursnaLista, so AddressOf binds directly; its EndInvoke
        ''' therefore lists ByRef sMessage first and the IAsyncResult last, which is why
        ''' EndImport_KursnaLista takes its arguments in that order.
        ''' </summary>
        Private Delegate Function Import_KursnaListaDelegat(ByVal Firma As String, ByRef sMessage As String) As Boolean
        
        ''' <summary>
        ''' Accepts only an IAsyncResult returned by BeginImport_KursnaLista, because it reaches
        ''' back to the delegate that started the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImport_KursnaLista(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndImport_KursnaLista
            ' The delegate's IAsyncResult is a remoting AsyncResult, whose AsyncDelegate is the
            ' instance created in BeginImport_KursnaLista. EndInvoke waits, returns the Boolean,
            ' copies the ByRef sMessage out, and rethrows any exception raised on the worker. A
            ' foreign IAsyncResult fails the cast.
            Return CType(CType(result, System.Runtime.Remoting.Messaging.AsyncResult).AsyncDelegate, Import_KursnaListaDelegat).EndInvoke(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Slot 1 carries the caller's starting sMessage, which is sent as input to the import.
        ''' </summary>
        Private Function OnBeginImport_KursnaLista(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginImport_KursnaLista(Firma, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is overwritten by EndImport_KursnaLista with the value
        ''' returned by the call.
        ''' </summary>
        Private Function OnEndImport_KursnaLista(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' Note the argument order: sMessage comes before result here, unlike the Snimi End
            ' overloads.
            Dim retVal As Boolean = Me.EndImport_KursnaLista(sMessage, result)
            ' The message comes first and the Boolean result second in the array given to
            ' Import_KursnaListaCompleted.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Copies the ClientBase completion data into Import_KursnaListaCompletedEventArgs when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnImport_KursnaListaCompleted(ByVal state As Object)
            If (Not (Me.Import_KursnaListaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Import_KursnaListaCompleted(Me, New Import_KursnaListaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is taken by value here; the returned message arrives only in the completed
        ''' event's results.
        ''' </summary>
        Public Overloads Sub Import_KursnaListaAsync(ByVal Firma As String, ByVal sMessage As String)
            Me.Import_KursnaListaAsync(Firma, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets up the cached delegates on first use, as for the other operations in this class.
        ''' </summary>
        Public Overloads Sub Import_KursnaListaAsync(ByVal Firma As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginImport_KursnaListaDelegate Is Nothing) Then
                Me.onBeginImport_KursnaListaDelegate = AddressOf Me.OnBeginImport_KursnaLista
            End If
            If (Me.onEndImport_KursnaListaDelegate Is Nothing) Then
                Me.onEndImport_KursnaListaDelegate = AddressOf Me.OnEndImport_KursnaLista
            End If
            If (Me.onImport_KursnaListaCompletedDelegate Is Nothing) Then
                Me.onImport_KursnaListaCompletedDelegate = AddressOf Me.OnImport_KursnaListaCompleted
            End If
            ' The Firma, sMessage order must match what OnBeginImport_KursnaLista reads by index.
            Me.InvokeAsync(Me.onBeginImport_KursnaListaDelegate, New Object() {Firma, sMessage}, Me.onEndImport_KursnaListaDelegate, Me.onImport_KursnaListaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Raw contract call for Snimi_KursnaLista using SifReq3 and SifResp3 directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Snimi_KursnaLista(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_KursnaLista
            Return MyBase.Channel.Snimi_KursnaLista(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from three values, blocks for the reply, and returns newID with
        ''' sMessage and tmpID as ByRef outputs.
        ''' </summary>
        Public Function Snimi_KursnaLista(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String, ByRef tmpID As Integer) As Integer
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' Routed through the interface so the request-taking overload, and thus the channel,
            ' handles it.
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_KursnaLista(inValue)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Starts the raw request without waiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_KursnaLista(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_KursnaLista
            Return MyBase.Channel.BeginSnimi_KursnaLista(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Request-building Begin overload; the SifReq3 is created fresh for each call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_KursnaLista(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' callback and asyncState pass through unchanged to the channel's Begin.
            Return CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_KursnaLista(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole SifResp3 for a finished call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_KursnaLista(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_KursnaLista
            Return MyBase.Channel.EndSnimi_KursnaLista(result)
        End Function
        
        ''' <summary>
        ''' Splits the reply of a finished call into sMessage, tmpID and the returned newID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_KursnaLista(ByVal result As System.IAsyncResult, ByRef sMessage As String, ByRef tmpID As Integer) As Integer
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_KursnaLista(result)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, isNew and DSS from slots 0 to 2; a mismatched slot type throws here.
        ''' </summary>
        Private Function OnBeginSnimi_KursnaLista(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_KursnaLista(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the outputs into an array in the order message, tmpID, newID, the same layout
        ''' the other Snimi operations use for e.Results.
        ''' </summary>
        Private Function OnEndSnimi_KursnaLista(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim tmpID As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As Integer = Me.EndSnimi_KursnaLista(result, sMessage, tmpID)
            Return New Object() {sMessage, tmpID, retVal}
        End Function
        
    End Class
    
End Namespace
