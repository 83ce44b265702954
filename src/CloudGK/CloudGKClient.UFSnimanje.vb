' Client-side calls to four remote operations of the ICloudGK service contract, each offered three
' ways: a blocking call, a Begin/End pair for the IAsyncResult pattern, and an event-based Async
' method. The event-based path runs through ClientBase.InvokeAsync. The Async method packs its
' arguments into an object array, and the private OnBegin method unpacks them by position and
' calls Begin. The private OnEnd method calls End and wraps the outputs in an object array, which
' the OnCompleted method hands to a typed completed event. The delegate fields are filled lazily
' on the first Async call and reused after that.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Cached adapter that InvokeAsync uses to start SS_INV_Knjizi. It stays Nothing until the
        ''' first SS_INV_KnjiziAsync call assigns it.
        ''' </summary>
        Private onBeginSS_INV_KnjiziDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).BeginOperationDelegate
        
        ''' <summary>
        ''' Cached adapter that InvokeAsync uses to finish SS_INV_Knjizi and collect its outputs as
        ''' an object array.
        ''' </summary>
        Private onEndSS_INV_KnjiziDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).EndOperationDelegate
        
        Private onBeginSS_INV_VratiDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).BeginOperationDelegate
        
        Private onEndSS_INV_VratiDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).EndOperationDelegate
        
        ''' <summary>
        ''' Begin and end adapters for UF_Snimi. The end adapter also carries the ByRef message
        ''' back, not just the return value.
        ''' </summary>
        Private onBeginUF_SnimiDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).BeginOperationDelegate
        
        Private onEndUF_SnimiDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).EndOperationDelegate
        
        ''' <summary>
        ''' Blocking call. It forwards through the base class channel and returns only when the
        ''' service replies or the call fails.
        ''' </summary>
        Public Function SS_INV_Knjizi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String) As String Implements LineWin.CloudGK.ICloudGK.SS_INV_Knjizi
            Return MyBase.Channel.SS_INV_Knjizi(FirmaID, ZagID, Jezik)
        End Function
        
        ''' <summary>
        ''' Hidden from IntelliSense by default, because most callers are expected to use the
        ''' blocking or event-based form rather than raw IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_INV_Knjizi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginSS_INV_Knjizi
            Return MyBase.Channel.BeginSS_INV_Knjizi(FirmaID, ZagID, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginSS_INV_Knjizi on the same channel, and it
        ''' blocks if the call has not yet completed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSS_INV_Knjizi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndSS_INV_Knjizi
            Return MyBase.Channel.EndSS_INV_Knjizi(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter for InvokeAsync. The indexes read here must match the array order built in
        ''' SS_INV_KnjiziAsync, {FirmaID, ZagID, Jezik}. For example, inValues(1) is the boxed
        ''' Integer ZagID, so swapping positions would misread or fail to convert the arguments.
        ''' </summary>
        Private Function OnBeginSS_INV_Knjizi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Jezik As String = CType(inValues(2),String)
            Return Me.BeginSS_INV_Knjizi(FirmaID, ZagID, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single String result as element 0 of the results array, which becomes
        ''' e.Results in the completed handler.
        ''' </summary>
        Private Function OnEndSS_INV_Knjizi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSS_INV_Knjizi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. state is the base class's completed-event argument,
        ''' carrying the results array, any error, the cancel flag and the caller's userState.
        ''' </summary>
        Private Sub OnSS_INV_KnjiziCompleted(ByVal state As Object)
            ' With no subscriber to SS_INV_KnjiziCompleted, the outcome, including any error, is
            ' dropped without notice.
            If (Not (Me.SS_INV_KnjiziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_INV_KnjiziCompleted(Me, New LineWin.CloudGK.SS_INV_KnjiziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Completions of overlapping calls
        ''' then cannot be told apart by their state.
        ''' </summary>
        Public Overloads Sub SS_INV_KnjiziAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String)
            Me.SS_INV_KnjiziAsync(FirmaID, ZagID, Jezik, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point that returns at once. The result arrives later through the
        ''' SS_INV_KnjiziCompleted event.
        ''' </summary>
        Public Overloads Sub SS_INV_KnjiziAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal userState As Object)
            ' Each delegate is created once and kept in its field, so repeated Async calls reuse
            ' the same instances.
            If (Me.onBeginSS_INV_KnjiziDelegate Is Nothing) Then
                Me.onBeginSS_INV_KnjiziDelegate = AddressOf Me.OnBeginSS_INV_Knjizi
            End If
            If (Me.onEndSS_INV_KnjiziDelegate Is Nothing) Then
                Me.onEndSS_INV_KnjiziDelegate = AddressOf Me.OnEndSS_INV_Knjizi
            End If
            If (Me.onSS_INV_KnjiziCompletedDelegate Is Nothing) Then
                Me.onSS_INV_KnjiziCompletedDelegate = AddressOf Me.OnSS_INV_KnjiziCompleted
            End If
            ' Argument order in this array fixes the indexes OnBeginSS_INV_Knjizi reads. The
            ' completion delegate receives the outcome once the end adapter has run.
            MyBase.InvokeAsync(Me.onBeginSS_INV_KnjiziDelegate, New Object() {FirmaID, ZagID, Jezik}, Me.onEndSS_INV_KnjiziDelegate, Me.onSS_INV_KnjiziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same pattern as SS_INV_Knjizi, with two arguments and no language argument.
        ''' </summary>
        Public Function SS_INV_Vrati(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudGK.ICloudGK.SS_INV_Vrati
            Return MyBase.Channel.SS_INV_Vrati(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' Advanced-only Begin for SS_INV_Vrati. It is paired with EndSS_INV_Vrati on the same
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_INV_Vrati(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginSS_INV_Vrati
            Return MyBase.Channel.BeginSS_INV_Vrati(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSS_INV_Vrati(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndSS_INV_Vrati
            Return MyBase.Channel.EndSS_INV_Vrati(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the two-element array built in SS_INV_VratiAsync: index 0 is FirmaID and index 1
        ''' is ZagID.
        ''' </summary>
        Private Function OnBeginSS_INV_Vrati(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginSS_INV_Vrati(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single String reply becomes Results(0) of the completed event.
        ''' </summary>
        Private Function OnEndSS_INV_Vrati(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSS_INV_Vrati(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises SS_INV_VratiCompleted only when a handler is attached. Otherwise the outcome is
        ''' discarded.
        ''' </summary>
        Private Sub OnSS_INV_VratiCompleted(ByVal state As Object)
            If (Not (Me.SS_INV_VratiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_INV_VratiCompleted(Me, New LineWin.CloudGK.SS_INV_VratiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub SS_INV_VratiAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.SS_INV_VratiAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the delegates lazily, then starts the call through InvokeAsync without blocking
        ''' the caller.
        ''' </summary>
        Public Overloads Sub SS_INV_VratiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginSS_INV_VratiDelegate Is Nothing) Then
                Me.onBeginSS_INV_VratiDelegate = AddressOf Me.OnBeginSS_INV_Vrati
            End If
            If (Me.onEndSS_INV_VratiDelegate Is Nothing) Then
                Me.onEndSS_INV_VratiDelegate = AddressOf Me.OnEndSS_INV_Vrati
            End If
            If (Me.onSS_INV_VratiCompletedDelegate Is Nothing) Then
                Me.onSS_INV_VratiCompletedDelegate = AddressOf Me.OnSS_INV_VratiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSS_INV_VratiDelegate, New Object() {FirmaID, ZagID}, Me.onEndSS_INV_VratiDelegate, Me.onSS_INV_VratiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef here, so the service's message is written back into the caller's
        ''' variable along with the Integer return value.
        ''' </summary>
        Public Function UF_Snimi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DokBrojKalk As String, ByVal DatDok As Date, ByVal PomDok As String, ByVal Partner As String, ByVal IznosSAPDV As Decimal, ByVal PDVDa As Decimal, ByVal PDVNe As Decimal, ByVal ObrJed As String, ByVal DPO As Date, ByVal DSSTA As System.Data.DataSet, ByVal IsNew As Boolean, ByVal Oznaka As String, ByVal Narudzba As String, ByRef sMessage As String) As Integer Implements LineWin.CloudGK.ICloudGK.UF_Snimi
            Return MyBase.Channel.UF_Snimi(FirmaID, ZagID, DokBrojKalk, DatDok, PomDok, Partner, IznosSAPDV, PDVDa, PDVNe, ObrJed, DPO, DSSTA, IsNew, Oznaka, Narudzba, sMessage)
        End Function
        
        ''' <summary>
        ''' The ByRef sMessage on Begin only sends the value. The updated message comes back through
        ''' EndUF_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUF_Snimi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DokBrojKalk As String, ByVal DatDok As Date, ByVal PomDok As String, ByVal Partner As String, ByVal IznosSAPDV As Decimal, ByVal PDVDa As Decimal, ByVal PDVNe As Decimal, ByVal ObrJed As String, ByVal DPO As Date, ByVal DSSTA As System.Data.DataSet, ByVal IsNew As Boolean, ByVal Oznaka As String, ByVal Narudzba As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginUF_Snimi
            Return MyBase.Channel.BeginUF_Snimi(FirmaID, ZagID, DokBrojKalk, DatDok, PomDok, Partner, IznosSAPDV, PDVDa, PDVNe, ObrJed, DPO, DSSTA, IsNew, Oznaka, Narudzba, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer result and fills sMessage from the reply. Call it with the
        ''' IAsyncResult from BeginUF_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUF_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudGK.ICloudGK.EndUF_Snimi
            Return MyBase.Channel.EndUF_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the sixteen values in the exact order UF_SnimiAsync packs them, from FirmaID at 0
        ''' to sMessage at 15. A new parameter has to be added at the same index in both places.
        ''' </summary>
        Private Function OnBeginUF_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim DokBrojKalk As String = CType(inValues(2),String)
            Dim DatDok As Date = CType(inValues(3),Date)
            Dim PomDok As String = CType(inValues(4),String)
            Dim Partner As String = CType(inValues(5),String)
            Dim IznosSAPDV As Decimal = CType(inValues(6),Decimal)
            Dim PDVDa As Decimal = CType(inValues(7),Decimal)
            Dim PDVNe As Decimal = CType(inValues(8),Decimal)
            Dim ObrJed As String = CType(inValues(9),String)
            Dim DPO As Date = CType(inValues(10),Date)
            Dim DSSTA As System.Data.DataSet = CType(inValues(11),System.Data.DataSet)
            Dim IsNew As Boolean = CType(inValues(12),Boolean)
            Dim Oznaka As String = CType(inValues(13),String)
            Dim Narudzba As String = CType(inValues(14),String)
            ' The outgoing message is taken from the array. Whatever Begin does with it by
            ' reference is not copied back into inValues.
            Dim sMessage As String = CType(inValues(15),String)
            Return Me.BeginUF_Snimi(FirmaID, ZagID, DokBrojKalk, DatDok, PomDok, Partner, IznosSAPDV, PDVDa, PDVNe, ObrJed, DPO, DSSTA, IsNew, Oznaka, Narudzba, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is filled by EndUF_Snimi from the service reply.
        ''' </summary>
        Private Function OnEndUF_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Nothing
            Dim retVal As Integer = Me.EndUF_Snimi(sMessage, result)
            ' The order here is the message at index 0 and the Integer result at index 1, and
            ' UF_SnimiCompletedEventArgs receives exactly this array as its Results.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Passes the two-element results, or the error if the call failed, to UF_SnimiCompleted
        ''' subscribers, if any.
        ''' </summary>
        Private Sub OnUF_SnimiCompleted(ByVal state As Object)
            If (Not (Me.UF_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent UF_SnimiCompleted(Me, New LineWin.CloudGK.UF_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the blocking and Begin forms, sMessage is ByVal here. The returned message
        ''' reaches the caller only through the completed event.
        ''' </summary>
        Public Overloads Sub UF_SnimiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DokBrojKalk As String, ByVal DatDok As Date, ByVal PomDok As String, ByVal Partner As String, ByVal IznosSAPDV As Decimal, ByVal PDVDa As Decimal, ByVal PDVNe As Decimal, ByVal ObrJed As String, ByVal DPO As Date, ByVal DSSTA As System.Data.DataSet, ByVal IsNew As Boolean, ByVal Oznaka As String, ByVal Narudzba As String, ByVal sMessage As String)
            Me.UF_SnimiAsync(FirmaID, ZagID, DokBrojKalk, DatDok, PomDok, Partner, IznosSAPDV, PDVDa, PDVNe, ObrJed, DPO, DSSTA, IsNew, Oznaka, Narudzba, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates on first use, then hands the packed arguments to InvokeAsync
        ''' and returns at once.
        ''' </summary>
        Public Overloads Sub UF_SnimiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DokBrojKalk As String, ByVal DatDok As Date, ByVal PomDok As String, ByVal Partner As String, ByVal IznosSAPDV As Decimal, ByVal PDVDa As Decimal, ByVal PDVNe As Decimal, ByVal ObrJed As String, ByVal DPO As Date, ByVal DSSTA As System.Data.DataSet, ByVal IsNew As Boolean, ByVal Oznaka As String, ByVal Narudzba As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUF_SnimiDelegate Is Nothing) Then
                Me.onBeginUF_SnimiDelegate = AddressOf Me.OnBeginUF_Snimi
            End If
            If (Me.onEndUF_SnimiDelegate Is Nothing) Then
                Me.onEndUF_SnimiDelegate = AddressOf Me.OnEndUF_Snimi
            End If
            If (Me.onUF_SnimiCompletedDelegate Is Nothing) Then
                Me.onUF_SnimiCompletedDelegate = AddressOf Me.OnUF_SnimiCompleted
            End If
            ' Each element's position must stay in step with the index reads in OnBeginUF_Snimi.
            MyBase.InvokeAsync(Me.onBeginUF_SnimiDelegate, New Object() {FirmaID, ZagID, DokBrojKalk, DatDok, PomDok, Partner, IznosSAPDV, PDVDa, PDVNe, ObrJed, DPO, DSSTA, IsNew, Oznaka, Narudzba, sMessage}, Me.onEndUF_SnimiDelegate, Me.onUF_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's String reply for the given FirmaID and ZagID.
        ''' </summary>
        Public Function UF_Brisi(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudGK.ICloudGK.UF_Brisi
            Return MyBase.Channel.UF_Brisi(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' Advanced-only IAsyncResult start for UF_Brisi. It is completed by EndUF_Brisi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUF_Brisi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginUF_Brisi
            Return MyBase.Channel.BeginUF_Brisi(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUF_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndUF_Brisi
            Return MyBase.Channel.EndUF_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks index 0 as FirmaID and index 1 as ZagID, matching the order the UF_Brisi Async
        ''' path packs them.
        ''' </summary>
        Private Function OnBeginUF_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginUF_Brisi(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply is placed at Results(0) for UF_BrisiCompleted.
        ''' </summary>
        Private Function OnEndUF_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndUF_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Only raises UF_BrisiCompleted when a handler is attached. Otherwise the result or error
        ''' is dropped.
        ''' </summary>
        Private Sub OnUF_BrisiCompleted(ByVal state As Object)
            If (Not (Me.UF_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent UF_BrisiCompleted(Me, New LineWin.CloudGK.UF_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the overload taking userState, with Nothing as the state.
        ''' </summary>
        Public Overloads Sub UF_BrisiAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.UF_BrisiAsync(FirmaID, ZagID, Nothing)
        End Sub
        
    End Class
    
End Namespace
