' Implements part of a WCF client proxy for the ICloudGK service contract, where each service
' operation can be called in three ways. The first is a blocking call that forwards directly to
' the base class Channel. The second is a Begin/End pair that forwards to the channel's
' asynchronous methods. The third is an event-based XxxAsync method built on
' ClientBase.InvokeAsync: the Async overload packs its arguments into an object array, an OnBegin
' helper unpacks them by fixed index and calls Begin, an OnEnd helper calls End and packs the
' outputs into a result array, and an OnCompleted helper raises the matching Completed event. Each
' operation caches its three delegates in instance fields on first use. The array order in each
' Async method must match the indices its OnBegin helper reads.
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
        ''' The base class calls this once the asynchronous Obrt_Update reply is ready. The single
        ''' string result becomes element 0 of the array that Completed handlers later receive as
        ''' e.Results. Any exception thrown by EndObrt_Update here is captured by the base class and
        ''' reported through e.Error, not thrown to the code that started the call.
        ''' </summary>
        Private Function OnEndObrt_Update(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndObrt_Update(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync passes this as its completion callback. The base class posts it through the
        ''' synchronization context captured when the call started, so with a UI thread the handlers
        ''' run on that thread. The state argument arrives typed as Object, which is why it is cast
        ''' back to InvokeAsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnObrt_UpdateCompleted(ByVal state As Object)
            ' Checking the event's backing field first skips the cast and the allocation of a new
            ' args object when no handler has subscribed.
            If (Not (Me.Obrt_UpdateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. When the
                ' call failed, Error holds the exception, so handlers should check it before using
                ' the results.
                RaiseEvent Obrt_UpdateCompleted(Me, New LineWin.CloudGK.Obrt_UpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state. Callers running several Obrt_Update calls at once cannot
        ''' tell their completions apart by UserState when they use this overload.
        ''' </summary>
        Public Overloads Sub Obrt_UpdateAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Opis As String)
            Me.Obrt_UpdateAsync(FirmaID, ID, Opis, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the call is queued. The outcome, or the error, arrives only through
        ''' the Obrt_UpdateCompleted event.
        ''' </summary>
        Public Overloads Sub Obrt_UpdateAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Opis As String, ByVal userState As Object)
            ' The delegate is created on the first call and kept in an instance field, so later
            ' calls on the same client reuse it instead of allocating a new one. The next two
            ' checks do the same for the End and Completed delegates.
            If (Me.onBeginObrt_UpdateDelegate Is Nothing) Then
                Me.onBeginObrt_UpdateDelegate = AddressOf Me.OnBeginObrt_Update
            End If
            If (Me.onEndObrt_UpdateDelegate Is Nothing) Then
                Me.onEndObrt_UpdateDelegate = AddressOf Me.OnEndObrt_Update
            End If
            If (Me.onObrt_UpdateCompletedDelegate Is Nothing) Then
                Me.onObrt_UpdateCompletedDelegate = AddressOf Me.OnObrt_UpdateCompleted
            End If
            ' Arguments travel as {FirmaID, ID, Opis}, and OnBeginObrt_Update must unpack them in
            ' that same order. For example, an ID of 7 sits at index 1 and must be converted back
            ' to Integer from that position.
            MyBase.InvokeAsync(Me.onBeginObrt_UpdateDelegate, New Object() {FirmaID, ID, Opis}, Me.onEndObrt_UpdateDelegate, Me.onObrt_UpdateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the reply arrives. Returns the service's string result and overwrites the
        ''' caller's sMessage with the value the reply carries back for that ByRef parameter.
        ''' </summary>
        Public Function Blagajna_NextUI(ByVal FirmaID As String, ByVal Slovo As String, ByVal Konto As String, ByVal Godina As Integer, ByRef sMessage As String) As String Implements LineWin.CloudGK.ICloudGK.Blagajna_NextUI
            Return MyBase.Channel.Blagajna_NextUI(FirmaID, Slovo, Konto, Godina, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking, and the attribute hides it from default IntelliSense
        ''' lists. The sMessage given here only goes out with the request. The value the service
        ''' returns for it is obtained from EndBlagajna_NextUI, not from this argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBlagajna_NextUI(ByVal FirmaID As String, ByVal Slovo As String, ByVal Konto As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBlagajna_NextUI
            Return MyBase.Channel.BeginBlagajna_NextUI(FirmaID, Slovo, Konto, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginBlagajna_NextUI. It waits for the reply
        ''' if it is not yet in, returns the string result and writes the returned message into
        ''' sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBlagajna_NextUI(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndBlagajna_NextUI
            Return MyBase.Channel.EndBlagajna_NextUI(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the five-element array built by Blagajna_NextUIAsync by fixed index, 0 to 4.
        ''' sMessage is only a local copy here, so just its outgoing value matters; the message sent
        ''' back is read in OnEndBlagajna_NextUI.
        ''' </summary>
        Private Function OnBeginBlagajna_NextUI(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Slovo As String = CType(inValues(1),String)
            Dim Konto As String = CType(inValues(2),String)
            ' Godina was boxed as an Integer in the array, so this conversion recovers the same
            ' number that was passed in.
            Dim Godina As Integer = CType(inValues(3),Integer)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginBlagajna_NextUI(FirmaID, Slovo, Konto, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as the default for String, which is Nothing, and EndBlagajna_NextUI
        ''' fills it through its ByRef parameter. The result array puts the message at index 0 and
        ''' the returned string at index 1, so anything reading e.Results must use that order.
        ''' </summary>
        Private Function OnEndBlagajna_NextUI(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As String = Me.EndBlagajna_NextUI(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Blagajna_NextUICompleted with the two-element array from OnEndBlagajna_NextUI. As
        ''' in the other completion helpers, nothing is built when no handler is attached.
        ''' </summary>
        Private Sub OnBlagajna_NextUICompleted(ByVal state As Object)
            If (Not (Me.Blagajna_NextUICompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Blagajna_NextUICompleted(Me, New LineWin.CloudGK.Blagajna_NextUICompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is taken ByVal here, unlike the blocking form. The message the service sends
        ''' back reaches the caller only through the Completed event's results, never through this
        ''' argument.
        ''' </summary>
        Public Overloads Sub Blagajna_NextUIAsync(ByVal FirmaID As String, ByVal Slovo As String, ByVal Konto As String, ByVal Godina As Integer, ByVal sMessage As String)
            Me.Blagajna_NextUIAsync(FirmaID, Slovo, Konto, Godina, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Blagajna_NextUIAsync(ByVal FirmaID As String, ByVal Slovo As String, ByVal Konto As String, ByVal Godina As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginBlagajna_NextUIDelegate Is Nothing) Then
                Me.onBeginBlagajna_NextUIDelegate = AddressOf Me.OnBeginBlagajna_NextUI
            End If
            If (Me.onEndBlagajna_NextUIDelegate Is Nothing) Then
                Me.onEndBlagajna_NextUIDelegate = AddressOf Me.OnEndBlagajna_NextUI
            End If
            If (Me.onBlagajna_NextUICompletedDelegate Is Nothing) Then
                Me.onBlagajna_NextUICompletedDelegate = AddressOf Me.OnBlagajna_NextUICompleted
            End If
            ' The five values must stay in the order OnBeginBlagajna_NextUI reads them, 0 to 4.
            ' FirmaID, Slovo, Konto and sMessage are all strings, so reordering any of them still
            ' compiles and converts without error but delivers each value to the wrong parameter.
            MyBase.InvokeAsync(Me.onBeginBlagajna_NextUIDelegate, New Object() {FirmaID, Slovo, Konto, Godina, sMessage}, Me.onEndBlagajna_NextUIDelegate, Me.onBlagajna_NextUICompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a DataSet and overwrites sMessage with the value the reply
        ''' carries back.
        ''' </summary>
        Public Function Budzet_Report2A(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Title_NizObrJed As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Budzet_Report2A
            Return MyBase.Channel.Budzet_Report2A(Firma, OdDat, DoDat, Title_NizObrJed, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the report call without blocking. As with BeginBlagajna_NextUI, the returned
        ''' sMessage comes from EndBudzet_Report2A.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBudzet_Report2A(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Title_NizObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBudzet_Report2A
            Return MyBase.Channel.BeginBudzet_Report2A(Firma, OdDat, DoDat, Title_NizObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply if needed, returns the DataSet and writes the returned message into
        ''' sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBudzet_Report2A(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndBudzet_Report2A
            Return MyBase.Channel.EndBudzet_Report2A(sMessage, result)
        End Function
        
        ''' <summary>
        ''' For Budzet_Report2AAsync(f, d1, d2, t, m) the array is {f, d1, d2, t, m}, so index 1
        ''' becomes OdDat and index 2 becomes DoDat. Both are Date, so a swap on either side
        ''' compiles and converts cleanly but gives each date value to the other parameter.
        ''' </summary>
        Private Function OnBeginBudzet_Report2A(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim Title_NizObrJed As String = CType(inValues(3),String)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginBudzet_Report2A(Firma, OdDat, DoDat, Title_NizObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same layout as OnEndBlagajna_NextUI: the returned message at index 0 and the DataSet at
        ''' index 1 of the result array.
        ''' </summary>
        Private Function OnEndBudzet_Report2A(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndBudzet_Report2A(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Budzet_Report2ACompleted. The two-element result array from OnEndBudzet_Report2A
        ''' becomes e.Results unchanged.
        ''' </summary>
        Private Sub OnBudzet_Report2ACompleted(ByVal state As Object)
            If (Not (Me.Budzet_Report2ACompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Budzet_Report2ACompleted(Me, New LineWin.CloudGK.Budzet_Report2ACompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Budzet_Report2AAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Title_NizObrJed As String, ByVal sMessage As String)
            Me.Budzet_Report2AAsync(Firma, OdDat, DoDat, Title_NizObrJed, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its three delegates on first use, like the other Async methods. Each operation
        ''' has its own three fields, so operations never share delegates.
        ''' </summary>
        Public Overloads Sub Budzet_Report2AAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Title_NizObrJed As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginBudzet_Report2ADelegate Is Nothing) Then
                Me.onBeginBudzet_Report2ADelegate = AddressOf Me.OnBeginBudzet_Report2A
            End If
            If (Me.onEndBudzet_Report2ADelegate Is Nothing) Then
                Me.onEndBudzet_Report2ADelegate = AddressOf Me.OnEndBudzet_Report2A
            End If
            If (Me.onBudzet_Report2ACompletedDelegate Is Nothing) Then
                Me.onBudzet_Report2ACompletedDelegate = AddressOf Me.OnBudzet_Report2ACompleted
            End If
            ' The order Firma, OdDat, DoDat, Title_NizObrJed, sMessage must match the indices 0 to
            ' 4 used in OnBeginBudzet_Report2A.
            MyBase.InvokeAsync(Me.onBeginBudzet_Report2ADelegate, New Object() {Firma, OdDat, DoDat, Title_NizObrJed, sMessage}, Me.onEndBudzet_Report2ADelegate, Me.onBudzet_Report2ACompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with four inputs and a string result. It has no ByRef parameter, so only
        ''' the return value comes back.
        ''' </summary>
        Public Function ZbirniNalog(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date) As String Implements LineWin.CloudGK.ICloudGK.ZbirniNalog
            Return MyBase.Channel.ZbirniNalog(FirmaID, VN, NALOG, DATNALOG)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZbirniNalog(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginZbirniNalog
            Return MyBase.Channel.BeginZbirniNalog(FirmaID, VN, NALOG, DATNALOG, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZbirniNalog(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndZbirniNalog
            Return MyBase.Channel.EndZbirniNalog(result)
        End Function
        
        ''' <summary>
        ''' VN and NALOG are both strings at indices 1 and 2. A mismatch with the array in
        ''' ZbirniNalogAsync would therefore not fail a conversion; it would just swap them.
        ''' DATNALOG at index 3 is converted back to Date.
        ''' </summary>
        Private Function OnBeginZbirniNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim NALOG As String = CType(inValues(2),String)
            Dim DATNALOG As Date = CType(inValues(3),Date)
            Return Me.BeginZbirniNalog(FirmaID, VN, NALOG, DATNALOG, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array holding the returned string at index 0.
        ''' </summary>
        Private Function OnEndZbirniNalog(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndZbirniNalog(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ZbirniNalogCompleted only when a handler is attached, wrapping the base class
        ''' args into the operation-specific args type.
        ''' </summary>
        Private Sub OnZbirniNalogCompleted(ByVal state As Object)
            If (Not (Me.ZbirniNalogCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ZbirniNalogCompleted(Me, New LineWin.CloudGK.ZbirniNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state, so concurrent ZbirniNalog completions cannot be told apart
        ''' by UserState.
        ''' </summary>
        Public Overloads Sub ZbirniNalogAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date)
            Me.ZbirniNalogAsync(FirmaID, VN, NALOG, DATNALOG, Nothing)
        End Sub
        
        Public Overloads Sub ZbirniNalogAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal userState As Object)
            If (Me.onBeginZbirniNalogDelegate Is Nothing) Then
                Me.onBeginZbirniNalogDelegate = AddressOf Me.OnBeginZbirniNalog
            End If
            If (Me.onEndZbirniNalogDelegate Is Nothing) Then
                Me.onEndZbirniNalogDelegate = AddressOf Me.OnEndZbirniNalog
            End If
            If (Me.onZbirniNalogCompletedDelegate Is Nothing) Then
                Me.onZbirniNalogCompletedDelegate = AddressOf Me.OnZbirniNalogCompleted
            End If
            ' The order {FirmaID, VN, NALOG, DATNALOG} is what OnBeginZbirniNalog indexes, 0 to 3.
            MyBase.InvokeAsync(Me.onBeginZbirniNalogDelegate, New Object() {FirmaID, VN, NALOG, DATNALOG}, Me.onEndZbirniNalogDelegate, Me.onZbirniNalogCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only FirmaID and returns a DataSet. The GRID operation that follows has the same
        ''' shape and differs only in the channel methods it calls.
        ''' </summary>
        Public Function LansaTo_Pravila_PopulateDTP(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.LansaTo_Pravila_PopulateDTP
            Return MyBase.Channel.LansaTo_Pravila_PopulateDTP(FirmaID)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The callback runs once the reply is ready, and
        ''' asyncState comes back as the IAsyncResult's AsyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLansaTo_Pravila_PopulateDTP(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginLansaTo_Pravila_PopulateDTP
            Return MyBase.Channel.BeginLansaTo_Pravila_PopulateDTP(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginLansaTo_Pravila_PopulateDTP. It waits for the
        ''' reply if needed and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLansaTo_Pravila_PopulateDTP(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndLansaTo_Pravila_PopulateDTP
            Return MyBase.Channel.EndLansaTo_Pravila_PopulateDTP(result)
        End Function
        
        Private Function OnBeginLansaTo_Pravila_PopulateDTP(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginLansaTo_Pravila_PopulateDTP(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet is placed at index 0 of the result array that handlers see as e.Results.
        ''' </summary>
        Private Function OnEndLansaTo_Pravila_PopulateDTP(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndLansaTo_Pravila_PopulateDTP(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises LansaTo_Pravila_PopulateDTPCompleted with the one-element result array when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnLansaTo_Pravila_PopulateDTPCompleted(ByVal state As Object)
            If (Not (Me.LansaTo_Pravila_PopulateDTPCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent LansaTo_Pravila_PopulateDTPCompleted(Me, New LineWin.CloudGK.LansaTo_Pravila_PopulateDTPCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards FirmaID with Nothing as user state.
        ''' </summary>
        Public Overloads Sub LansaTo_Pravila_PopulateDTPAsync(ByVal FirmaID As String)
            Me.LansaTo_Pravila_PopulateDTPAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The single argument goes in a one-element array, and
        ''' OnBeginLansaTo_Pravila_PopulateDTP reads it at index 0.
        ''' </summary>
        Public Overloads Sub LansaTo_Pravila_PopulateDTPAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginLansaTo_Pravila_PopulateDTPDelegate Is Nothing) Then
                Me.onBeginLansaTo_Pravila_PopulateDTPDelegate = AddressOf Me.OnBeginLansaTo_Pravila_PopulateDTP
            End If
            If (Me.onEndLansaTo_Pravila_PopulateDTPDelegate Is Nothing) Then
                Me.onEndLansaTo_Pravila_PopulateDTPDelegate = AddressOf Me.OnEndLansaTo_Pravila_PopulateDTP
            End If
            If (Me.onLansaTo_Pravila_PopulateDTPCompletedDelegate Is Nothing) Then
                Me.onLansaTo_Pravila_PopulateDTPCompletedDelegate = AddressOf Me.OnLansaTo_Pravila_PopulateDTPCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginLansaTo_Pravila_PopulateDTPDelegate, New Object() {FirmaID}, Me.onEndLansaTo_Pravila_PopulateDTPDelegate, Me.onLansaTo_Pravila_PopulateDTPCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a DataSet for FirmaID. Its async form works the same way as
        ''' LansaTo_Pravila_PopulateDTPAsync.
        ''' </summary>
        Public Function LansaTo_Pravila_PopulateGRID(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.LansaTo_Pravila_PopulateGRID
            Return MyBase.Channel.LansaTo_Pravila_PopulateGRID(FirmaID)
        End Function
        
        ''' <summary>
        ''' Begin form for the GRID operation. It forwards FirmaID, callback and asyncState to the
        ''' channel as they are.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLansaTo_Pravila_PopulateGRID(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginLansaTo_Pravila_PopulateGRID
            Return MyBase.Channel.BeginLansaTo_Pravila_PopulateGRID(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply if needed and returns the DataSet for the GRID operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLansaTo_Pravila_PopulateGRID(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndLansaTo_Pravila_PopulateGRID
            Return MyBase.Channel.EndLansaTo_Pravila_PopulateGRID(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0, matching the one-element array built in
        ''' LansaTo_Pravila_PopulateGRIDAsync.
        ''' </summary>
        Private Function OnBeginLansaTo_Pravila_PopulateGRID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginLansaTo_Pravila_PopulateGRID(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The GRID DataSet goes to index 0 of the result array.
        ''' </summary>
        Private Function OnEndLansaTo_Pravila_PopulateGRID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndLansaTo_Pravila_PopulateGRID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises LansaTo_Pravila_PopulateGRIDCompleted when a handler is attached; otherwise the
        ''' completion is dropped without building args.
        ''' </summary>
        Private Sub OnLansaTo_Pravila_PopulateGRIDCompleted(ByVal state As Object)
            If (Not (Me.LansaTo_Pravila_PopulateGRIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent LansaTo_Pravila_PopulateGRIDCompleted(Me, New LineWin.CloudGK.LansaTo_Pravila_PopulateGRIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub LansaTo_Pravila_PopulateGRIDAsync(ByVal FirmaID As String)
            Me.LansaTo_Pravila_PopulateGRIDAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own cached delegates. A GRID call and a DTP call started together run
        ''' independently and complete through different events.
        ''' </summary>
        Public Overloads Sub LansaTo_Pravila_PopulateGRIDAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginLansaTo_Pravila_PopulateGRIDDelegate Is Nothing) Then
                Me.onBeginLansaTo_Pravila_PopulateGRIDDelegate = AddressOf Me.OnBeginLansaTo_Pravila_PopulateGRID
            End If
            If (Me.onEndLansaTo_Pravila_PopulateGRIDDelegate Is Nothing) Then
                Me.onEndLansaTo_Pravila_PopulateGRIDDelegate = AddressOf Me.OnEndLansaTo_Pravila_PopulateGRID
            End If
            If (Me.onLansaTo_Pravila_PopulateGRIDCompletedDelegate Is Nothing) Then
                Me.onLansaTo_Pravila_PopulateGRIDCompletedDelegate = AddressOf Me.OnLansaTo_Pravila_PopulateGRIDCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginLansaTo_Pravila_PopulateGRIDDelegate, New Object() {FirmaID}, Me.onEndLansaTo_Pravila_PopulateGRIDDelegate, Me.onLansaTo_Pravila_PopulateGRIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends ten values and returns the Integer the service replies with.
        ''' </summary>
        Public Function LansaTo_Pravila_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal VD As Integer, ByVal VN As String, ByVal Partner As String, ByVal Konto1 As String, ByVal Konto2 As String, ByVal Konto3 As String, ByVal Konto4 As String, ByVal Konto5 As String) As Integer Implements LineWin.CloudGK.ICloudGK.LansaTo_Pravila_Snimi
            Return MyBase.Channel.LansaTo_Pravila_Snimi(FirmaID, ID, VD, VN, Partner, Konto1, Konto2, Konto3, Konto4, Konto5)
        End Function
        
        ''' <summary>
        ''' Same ten values as the blocking form, followed by callback and asyncState. The Integer
        ''' result is obtained from EndLansaTo_Pravila_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLansaTo_Pravila_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal VD As Integer, ByVal VN As String, ByVal Partner As String, ByVal Konto1 As String, ByVal Konto2 As String, ByVal Konto3 As String, ByVal Konto4 As String, ByVal Konto5 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginLansaTo_Pravila_Snimi
            Return MyBase.Channel.BeginLansaTo_Pravila_Snimi(FirmaID, ID, VD, VN, Partner, Konto1, Konto2, Konto3, Konto4, Konto5, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply if needed and returns the Integer result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLansaTo_Pravila_Snimi(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudGK.ICloudGK.EndLansaTo_Pravila_Snimi
            Return MyBase.Channel.EndLansaTo_Pravila_Snimi(result)
        End Function
        
        ''' <summary>
        ''' The casts index the array built in LansaTo_Pravila_SnimiAsync. Moving an entry there
        ''' without moving it here passes values to the wrong parameters, or fails the cast when the
        ''' types differ.
        ''' </summary>
        Private Function OnBeginLansaTo_Pravila_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Worked case: a call with ID 5 and VD 2 stores 5 at index 1 and 2 at index 2, so ID
            ' reads 5 and VD reads 2 here.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim VD As Integer = CType(inValues(2),Integer)
            Dim VN As String = CType(inValues(3),String)
            Dim Partner As String = CType(inValues(4),String)
            Dim Konto1 As String = CType(inValues(5),String)
            Dim Konto2 As String = CType(inValues(6),String)
            Dim Konto3 As String = CType(inValues(7),String)
            Dim Konto4 As String = CType(inValues(8),String)
            Dim Konto5 As String = CType(inValues(9),String)
            Return Me.BeginLansaTo_Pravila_Snimi(FirmaID, ID, VD, VN, Partner, Konto1, Konto2, Konto3, Konto4, Konto5, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Integer result is boxed into element 0 of the result array.
        ''' </summary>
        Private Function OnEndLansaTo_Pravila_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndLansaTo_Pravila_Snimi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises LansaTo_Pravila_SnimiCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnLansaTo_Pravila_SnimiCompleted(ByVal state As Object)
            If (Not (Me.LansaTo_Pravila_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent LansaTo_Pravila_SnimiCompleted(Me, New LineWin.CloudGK.LansaTo_Pravila_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards all ten values unchanged, with Nothing as user state.
        ''' </summary>
        Public Overloads Sub LansaTo_Pravila_SnimiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal VD As Integer, ByVal VN As String, ByVal Partner As String, ByVal Konto1 As String, ByVal Konto2 As String, ByVal Konto3 As String, ByVal Konto4 As String, ByVal Konto5 As String)
            Me.LansaTo_Pravila_SnimiAsync(FirmaID, ID, VD, VN, Partner, Konto1, Konto2, Konto3, Konto4, Konto5, Nothing)
        End Sub
        
        Public Overloads Sub LansaTo_Pravila_SnimiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal VD As Integer, ByVal VN As String, ByVal Partner As String, ByVal Konto1 As String, ByVal Konto2 As String, ByVal Konto3 As String, ByVal Konto4 As String, ByVal Konto5 As String, ByVal userState As Object)
            ' The three Snimi delegates are created once per client and reused on later calls.
            If (Me.onBeginLansaTo_Pravila_SnimiDelegate Is Nothing) Then
                Me.onBeginLansaTo_Pravila_SnimiDelegate = AddressOf Me.OnBeginLansaTo_Pravila_Snimi
            End If
            If (Me.onEndLansaTo_Pravila_SnimiDelegate Is Nothing) Then
                Me.onEndLansaTo_Pravila_SnimiDelegate = AddressOf Me.OnEndLansaTo_Pravila_Snimi
            End If
            If (Me.onLansaTo_Pravila_SnimiCompletedDelegate Is Nothing) Then
                Me.onLansaTo_Pravila_SnimiCompletedDelegate = AddressOf Me.OnLansaTo_Pravila_SnimiCompleted
            End If
            ' The ten values must stay in the order OnBeginLansaTo_Pravila_Snimi reads them, 0
            ' to 9. ID and VD are both Integer, so swapping them still compiles but sends each
            ' value in the other's place.
            MyBase.InvokeAsync(Me.onBeginLansaTo_Pravila_SnimiDelegate, New Object() {FirmaID, ID, VD, VN, Partner, Konto1, Konto2, Konto3, Konto4, Konto5}, Me.onEndLansaTo_Pravila_SnimiDelegate, Me.onLansaTo_Pravila_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID together with a whole DataSet and returns the service's
        ''' string reply.
        ''' </summary>
        Public Function LansaTo_Snimi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudGK.ICloudGK.LansaTo_Snimi
            Return MyBase.Channel.LansaTo_Snimi(FirmaID, DS)
        End Function
        
        ''' <summary>
        ''' Starts LansaTo_Snimi without blocking. The DataSet is handed to the channel together
        ''' with FirmaID, callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLansaTo_Snimi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginLansaTo_Snimi
            Return MyBase.Channel.BeginLansaTo_Snimi(FirmaID, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply if needed and returns the string result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLansaTo_Snimi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndLansaTo_Snimi
            Return MyBase.Channel.EndLansaTo_Snimi(result)
        End Function
        
        ''' <summary>
        ''' DS is cast back from Object to DataSet. The array holds a reference, so this is the same
        ''' DataSet instance the caller passed to LansaTo_SnimiAsync.
        ''' </summary>
        Private Function OnBeginLansaTo_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Return Me.BeginLansaTo_Snimi(FirmaID, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The string reply goes to index 0 of the result array.
        ''' </summary>
        Private Function OnEndLansaTo_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndLansaTo_Snimi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises LansaTo_SnimiCompleted with the one-element result array when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnLansaTo_SnimiCompleted(ByVal state As Object)
            If (Not (Me.LansaTo_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent LansaTo_SnimiCompleted(Me, New LineWin.CloudGK.LansaTo_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards FirmaID and DS with Nothing as user state.
        ''' </summary>
        Public Overloads Sub LansaTo_SnimiAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet)
            Me.LansaTo_SnimiAsync(FirmaID, DS, Nothing)
        End Sub
        
        ''' <summary>
        ''' FirmaID at index 0 and DS at index 1 match what OnBeginLansaTo_Snimi reads.
        ''' </summary>
        Public Overloads Sub LansaTo_SnimiAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginLansaTo_SnimiDelegate Is Nothing) Then
                Me.onBeginLansaTo_SnimiDelegate = AddressOf Me.OnBeginLansaTo_Snimi
            End If
            If (Me.onEndLansaTo_SnimiDelegate Is Nothing) Then
                Me.onEndLansaTo_SnimiDelegate = AddressOf Me.OnEndLansaTo_Snimi
            End If
            If (Me.onLansaTo_SnimiCompletedDelegate Is Nothing) Then
                Me.onLansaTo_SnimiCompletedDelegate = AddressOf Me.OnLansaTo_SnimiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginLansaTo_SnimiDelegate, New Object() {FirmaID, DS}, Me.onEndLansaTo_SnimiDelegate, Me.onLansaTo_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the same inputs as LansaTo_Snimi, FirmaID plus a DataSet, and returns a string,
        ''' but sends them to GK_SnimiPoShemiBatch on the channel.
        ''' </summary>
        Public Function GK_SnimiPoShemiBatch(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudGK.ICloudGK.GK_SnimiPoShemiBatch
            Return MyBase.Channel.GK_SnimiPoShemiBatch(FirmaID, DS)
        End Function
        
        ''' <summary>
        ''' Starts GK_SnimiPoShemiBatch without blocking. The callback runs when the reply is ready,
        ''' and asyncState comes back as the AsyncState of the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_SnimiPoShemiBatch(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_SnimiPoShemiBatch
            Return MyBase.Channel.BeginGK_SnimiPoShemiBatch(FirmaID, DS, callback, asyncState)
        End Function
        
    End Class
End Namespace
