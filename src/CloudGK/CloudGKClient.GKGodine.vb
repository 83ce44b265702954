' Calls the ICloudGK service through the WCF channel that ClientBase holds, for one group of
' operations. Each operation comes in up to three forms: a blocking call, a Begin/End pair that
' passes the asynchronous pattern straight to the channel, and an ...Async method paired with a
' ...Completed event. In the event form, the ...Async method packs its arguments into an Object
' array and hands three cached delegates to ClientBase.InvokeAsync. The OnBegin delegate unpacks
' the array and calls Begin. The OnEnd delegate calls End and packs the out-values and the return
' value, and the OnCompleted delegate turns the outcome into event arguments and raises the event.
' The packing order in each ...Async method must match the indices its OnBegin method reads, and
' the order OnEnd packs is the order the event-args class receives.
Option Strict Off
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
        ''' Unpacks the array built by GK_SS_NaloziReport_ByteAsync: index 0 is Firma, 1 is xNalozi,
        ''' 2 is iVrsta and 3 is sMessage. It then starts the channel call. callback and asyncState
        ''' come from ClientBase.InvokeAsync for its own completion tracking, so they must be passed
        ''' on unchanged; the caller's userState never passes through here.
        ''' </summary>
        Private Function OnBeginGK_SS_NaloziReport_Byte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xNalozi As String = CType(inValues(1),String)
            ' iVrsta was boxed as a Short, so this CType only unboxes it. Under Option Strict Off,
            ' if the packing order changed and a String landed in this slot, it would be converted
            ' at run time and throw when it is not numeric.
            Dim iVrsta As Short = CType(inValues(2),Short)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginGK_SS_NaloziReport_Byte(Firma, xNalozi, iVrsta, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs once the channel operation has finished. sMessage starts at String's default value
        ''' and is overwritten by End through its ByRef parameter before it is packed.
        ''' </summary>
        Private Function OnEndGK_SS_NaloziReport_Byte(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Byte() = Me.EndGK_SS_NaloziReport_Byte(sMessage, result)
            ' This array becomes e.Results in OnGK_SS_NaloziReport_ByteCompleted and is handed as
            ' is to GK_SS_NaloziReport_ByteCompletedEventArgs. The message sits at index 0 and the
            ' byte array at index 1, so swapping them changes what that class receives.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Receives the InvokeAsyncCompletedEventArgs that ClientBase builds after OnEnd returns or
        ''' throws. Checking the event's backing field first skips the cast and the allocation of
        ''' new args when nobody has subscribed.
        ''' </summary>
        Private Sub OnGK_SS_NaloziReport_ByteCompleted(ByVal state As Object)
            If (Not (Me.GK_SS_NaloziReport_ByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are copied through. An exception thrown by End is
                ' caught by ClientBase and reaches the subscriber as e.Error instead of being
                ' thrown to the caller.
                RaiseEvent GK_SS_NaloziReport_ByteCompleted(Me, New LineWin.CloudGK.GK_SS_NaloziReport_ByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so several of these calls running at once cannot be told
        ''' apart in the completed event.
        ''' </summary>
        Public Overloads Sub GK_SS_NaloziReport_ByteAsync(ByVal Firma As String, ByVal xNalozi As String, ByVal iVrsta As Short, ByVal sMessage As String)
            Me.GK_SS_NaloziReport_ByteAsync(Firma, xNalozi, iVrsta, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegates are created on the first call and kept in fields of this instance,
        ''' so later calls reuse the same delegate objects.
        ''' </summary>
        Public Overloads Sub GK_SS_NaloziReport_ByteAsync(ByVal Firma As String, ByVal xNalozi As String, ByVal iVrsta As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGK_SS_NaloziReport_ByteDelegate Is Nothing) Then
                Me.onBeginGK_SS_NaloziReport_ByteDelegate = AddressOf Me.OnBeginGK_SS_NaloziReport_Byte
            End If
            If (Me.onEndGK_SS_NaloziReport_ByteDelegate Is Nothing) Then
                Me.onEndGK_SS_NaloziReport_ByteDelegate = AddressOf Me.OnEndGK_SS_NaloziReport_Byte
            End If
            If (Me.onGK_SS_NaloziReport_ByteCompletedDelegate Is Nothing) Then
                Me.onGK_SS_NaloziReport_ByteCompletedDelegate = AddressOf Me.OnGK_SS_NaloziReport_ByteCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context through an AsyncOperation,
            ' so a call started on a UI thread raises its completed event back on that thread.
            ' userState comes back as e.UserState.
            MyBase.InvokeAsync(Me.onBeginGK_SS_NaloziReport_ByteDelegate, New Object() {Firma, xNalozi, iVrsta, sMessage}, Me.onEndGK_SS_NaloziReport_ByteDelegate, Me.onGK_SS_NaloziReport_ByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: MyBase.Channel supplies the proxy's channel, and this method waits until
        ''' the service replies or the channel throws.
        ''' </summary>
        Public Sub PromjenaDatumaNaDijeluNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal btStatus As Byte, ByVal NaDatum As Date) Implements LineWin.CloudGK.ICloudGK.PromjenaDatumaNaDijeluNaloga
            MyBase.Channel.PromjenaDatumaNaDijeluNaloga(FirmaID, VN, Nalog, Godina, btStatus, NaDatum)
        End Sub
        
        ''' <summary>
        ''' Forwards the asynchronous pattern straight to the channel. The attribute only hides the
        ''' method from default editor completion lists. Each Begin must be paired with one
        ''' EndPromjenaDatumaNaDijeluNaloga call that receives the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPromjenaDatumaNaDijeluNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal btStatus As Byte, ByVal NaDatum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPromjenaDatumaNaDijeluNaloga
            Return MyBase.Channel.BeginPromjenaDatumaNaDijeluNaloga(FirmaID, VN, Nalog, Godina, btStatus, NaDatum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginPromjenaDatumaNaDijeluNaloga. A fault returned by the
        ''' service is thrown from here, not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndPromjenaDatumaNaDijeluNaloga(ByVal result As System.IAsyncResult) Implements LineWin.CloudGK.ICloudGK.EndPromjenaDatumaNaDijeluNaloga
            MyBase.Channel.EndPromjenaDatumaNaDijeluNaloga(result)
        End Sub
        
        ''' <summary>
        ''' Reads six slots in the order PromjenaDatumaNaDijeluNalogaAsync packs them: FirmaID, VN,
        ''' Nalog, Godina as Short, btStatus as Byte, NaDatum as Date.
        ''' </summary>
        Private Function OnBeginPromjenaDatumaNaDijeluNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim Godina As Short = CType(inValues(3),Short)
            ' The boxed Byte unboxes directly. If another numeric type ended up in this slot,
            ' Option Strict Off would narrow it at run time, and a value such as 300 would throw
            ' OverflowException.
            Dim btStatus As Byte = CType(inValues(4),Byte)
            Dim NaDatum As Date = CType(inValues(5),Date)
            Return Me.BeginPromjenaDatumaNaDijeluNaloga(FirmaID, VN, Nalog, Godina, btStatus, NaDatum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The operation returns nothing, so no results are packed. End is still called to complete
        ''' the call and to let any service fault reach ClientBase, which reports it as e.Error.
        ''' </summary>
        Private Function OnEndPromjenaDatumaNaDijeluNaloga(ByVal result As System.IAsyncResult) As Object()
            Me.EndPromjenaDatumaNaDijeluNaloga(result)
            Return Nothing
        End Function
        
        Private Sub OnPromjenaDatumaNaDijeluNalogaCompleted(ByVal state As Object)
            If (Not (Me.PromjenaDatumaNaDijeluNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is enough because there is no result to carry;
                ' e.Results is never read on this path.
                RaiseEvent PromjenaDatumaNaDijeluNalogaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub PromjenaDatumaNaDijeluNalogaAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal btStatus As Byte, ByVal NaDatum As Date)
            Me.PromjenaDatumaNaDijeluNalogaAsync(FirmaID, VN, Nalog, Godina, btStatus, NaDatum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate setup as the other operations. NaDatum is boxed as a Date
        ''' here and unboxed at index 5 in OnBeginPromjenaDatumaNaDijeluNaloga, so the two lists
        ''' must change together.
        ''' </summary>
        Public Overloads Sub PromjenaDatumaNaDijeluNalogaAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal btStatus As Byte, ByVal NaDatum As Date, ByVal userState As Object)
            If (Me.onBeginPromjenaDatumaNaDijeluNalogaDelegate Is Nothing) Then
                Me.onBeginPromjenaDatumaNaDijeluNalogaDelegate = AddressOf Me.OnBeginPromjenaDatumaNaDijeluNaloga
            End If
            If (Me.onEndPromjenaDatumaNaDijeluNalogaDelegate Is Nothing) Then
                Me.onEndPromjenaDatumaNaDijeluNalogaDelegate = AddressOf Me.OnEndPromjenaDatumaNaDijeluNaloga
            End If
            If (Me.onPromjenaDatumaNaDijeluNalogaCompletedDelegate Is Nothing) Then
                Me.onPromjenaDatumaNaDijeluNalogaCompletedDelegate = AddressOf Me.OnPromjenaDatumaNaDijeluNalogaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPromjenaDatumaNaDijeluNalogaDelegate, New Object() {FirmaID, VN, Nalog, Godina, btStatus, NaDatum}, Me.onEndPromjenaDatumaNaDijeluNalogaDelegate, Me.onPromjenaDatumaNaDijeluNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the DataSet the channel produces, with no client-side shaping.
        ''' </summary>
        Public Function PopulateCBOGodina(ByVal firmaID As String, ByVal xres1 As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateCBOGodina
            Return MyBase.Channel.PopulateCBOGodina(firmaID, xres1)
        End Function
        
        ''' <summary>
        ''' Begin half of the PopulateCBOGodina pair; the matching End must receive this
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateCBOGodina(ByVal firmaID As String, ByVal xres1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateCBOGodina
            Return MyBase.Channel.BeginPopulateCBOGodina(firmaID, xres1, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call finishes if it has not already, then returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateCBOGodina(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateCBOGodina
            Return MyBase.Channel.EndPopulateCBOGodina(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is firmaID and index 1 is xres1, matching the two-element array built in
        ''' PopulateCBOGodinaAsync.
        ''' </summary>
        Private Function OnBeginPopulateCBOGodina(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim xres1 As String = CType(inValues(1),String)
            Return Me.BeginPopulateCBOGodina(firmaID, xres1, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single DataSet as element 0 of the results array that
        ''' PopulateCBOGodinaCompletedEventArgs receives.
        ''' </summary>
        Private Function OnEndPopulateCBOGodina(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateCBOGodina(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs only the conversion and RaiseEvent when a handler is attached; otherwise the
        ''' outcome, including any error, is dropped.
        ''' </summary>
        Private Sub OnPopulateCBOGodinaCompleted(ByVal state As Object)
            If (Not (Me.PopulateCBOGodinaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateCBOGodinaCompleted(Me, New LineWin.CloudGK.PopulateCBOGodinaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub PopulateCBOGodinaAsync(ByVal firmaID As String, ByVal xres1 As String)
            Me.PopulateCBOGodinaAsync(firmaID, xres1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the cached delegates after the first call and starts the call through
        ''' ClientBase.InvokeAsync.
        ''' </summary>
        Public Overloads Sub PopulateCBOGodinaAsync(ByVal firmaID As String, ByVal xres1 As String, ByVal userState As Object)
            If (Me.onBeginPopulateCBOGodinaDelegate Is Nothing) Then
                Me.onBeginPopulateCBOGodinaDelegate = AddressOf Me.OnBeginPopulateCBOGodina
            End If
            If (Me.onEndPopulateCBOGodinaDelegate Is Nothing) Then
                Me.onEndPopulateCBOGodinaDelegate = AddressOf Me.OnEndPopulateCBOGodina
            End If
            If (Me.onPopulateCBOGodinaCompletedDelegate Is Nothing) Then
                Me.onPopulateCBOGodinaCompletedDelegate = AddressOf Me.OnPopulateCBOGodinaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateCBOGodinaDelegate, New Object() {firmaID, xres1}, Me.onEndPopulateCBOGodinaDelegate, Me.onPopulateCBOGodinaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has the same signature and plumbing as PopulateCBOGodina but calls a separate contract
        ''' operation, so its results and its completed event are independent of that one.
        ''' </summary>
        Public Function PopulateCBOGodinaSS(ByVal firmaID As String, ByVal xres1 As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateCBOGodinaSS
            Return MyBase.Channel.PopulateCBOGodinaSS(firmaID, xres1)
        End Function
        
        ''' <summary>
        ''' Begin/End pair for PopulateCBOGodinaSS, forwarded to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateCBOGodinaSS(ByVal firmaID As String, ByVal xres1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateCBOGodinaSS
            Return MyBase.Channel.BeginPopulateCBOGodinaSS(firmaID, xres1, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateCBOGodinaSS(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateCBOGodinaSS
            Return MyBase.Channel.EndPopulateCBOGodinaSS(result)
        End Function
        
        ''' <summary>
        ''' Slot order is firmaID then xres1, as packed by PopulateCBOGodinaSSAsync.
        ''' </summary>
        Private Function OnBeginPopulateCBOGodinaSS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim xres1 As String = CType(inValues(1),String)
            Return Me.BeginPopulateCBOGodinaSS(firmaID, xres1, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the DataSet at index 0 for PopulateCBOGodinaSSCompletedEventArgs.
        ''' </summary>
        Private Function OnEndPopulateCBOGodinaSS(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateCBOGodinaSS(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips the work when the PopulateCBOGodinaSSCompleted event has no subscribers.
        ''' </summary>
        Private Sub OnPopulateCBOGodinaSSCompleted(ByVal state As Object)
            If (Not (Me.PopulateCBOGodinaSSCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateCBOGodinaSSCompleted(Me, New LineWin.CloudGK.PopulateCBOGodinaSSCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateCBOGodinaSSAsync(ByVal firmaID As String, ByVal xres1 As String)
            Me.PopulateCBOGodinaSSAsync(firmaID, xres1, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate fields are specific to this operation, so they cannot be mixed up with the
        ''' PopulateCBOGodina ones.
        ''' </summary>
        Public Overloads Sub PopulateCBOGodinaSSAsync(ByVal firmaID As String, ByVal xres1 As String, ByVal userState As Object)
            If (Me.onBeginPopulateCBOGodinaSSDelegate Is Nothing) Then
                Me.onBeginPopulateCBOGodinaSSDelegate = AddressOf Me.OnBeginPopulateCBOGodinaSS
            End If
            If (Me.onEndPopulateCBOGodinaSSDelegate Is Nothing) Then
                Me.onEndPopulateCBOGodinaSSDelegate = AddressOf Me.OnEndPopulateCBOGodinaSS
            End If
            If (Me.onPopulateCBOGodinaSSCompletedDelegate Is Nothing) Then
                Me.onPopulateCBOGodinaSSCompletedDelegate = AddressOf Me.OnPopulateCBOGodinaSSCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateCBOGodinaSSDelegate, New Object() {firmaID, xres1}, Me.onEndPopulateCBOGodinaSSDelegate, Me.onPopulateCBOGodinaSSCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef. The value passed in is sent to the service, and the variable receives
        ''' the message returned by the channel alongside the String array.
        ''' </summary>
        Public Function GKGodineProknjizene(ByVal FirmaID As String, ByRef sMessage As String) As String() Implements LineWin.CloudGK.ICloudGK.GKGodineProknjizene
            Return MyBase.Channel.GKGodineProknjizene(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' In the asynchronous form, the message is sent here, but the returned message arrives
        ''' only through the ByRef parameter of EndGKGodineProknjizene.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKGodineProknjizene(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKGodineProknjizene
            Return MyBase.Channel.BeginGKGodineProknjizene(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills sMessage and returns the String array once the call has finished.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKGodineProknjizene(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String() Implements LineWin.CloudGK.ICloudGK.EndGKGodineProknjizene
            Return MyBase.Channel.EndGKGodineProknjizene(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID at index 0 and sMessage at index 1. sMessage is a local, so anything
        ''' written through Begin's ByRef parameter is discarded, and the reply's message is
        ''' collected in OnEndGKGodineProknjizene.
        ''' </summary>
        Private Function OnBeginGKGodineProknjizene(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginGKGodineProknjizene(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces {sMessage, retVal}. A reply carrying a message and a two-element String array
        ''' becomes a two-element Object array: the message at index 0 and the whole String array at
        ''' index 1.
        ''' </summary>
        Private Function OnEndGKGodineProknjizene(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As String = Me.EndGKGodineProknjizene(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Hands e.Results to GKGodineProknjizeneCompletedEventArgs in the order
        ''' OnEndGKGodineProknjizene packed it.
        ''' </summary>
        Private Sub OnGKGodineProknjizeneCompleted(ByVal state As Object)
            If (Not (Me.GKGodineProknjizeneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKGodineProknjizeneCompleted(Me, New LineWin.CloudGK.GKGodineProknjizeneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the blocking call, sMessage is ByVal here, so the caller's variable is never
        ''' updated. The reply's message is available only through the completed event's arguments.
        ''' </summary>
        Public Overloads Sub GKGodineProknjizeneAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.GKGodineProknjizeneAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID and sMessage in the order OnBeginGKGodineProknjizene reads them.
        ''' </summary>
        Public Overloads Sub GKGodineProknjizeneAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGKGodineProknjizeneDelegate Is Nothing) Then
                Me.onBeginGKGodineProknjizeneDelegate = AddressOf Me.OnBeginGKGodineProknjizene
            End If
            If (Me.onEndGKGodineProknjizeneDelegate Is Nothing) Then
                Me.onEndGKGodineProknjizeneDelegate = AddressOf Me.OnEndGKGodineProknjizene
            End If
            If (Me.onGKGodineProknjizeneCompletedDelegate Is Nothing) Then
                Me.onGKGodineProknjizeneCompletedDelegate = AddressOf Me.OnGKGodineProknjizeneCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGKGodineProknjizeneDelegate, New Object() {FirmaID, sMessage}, Me.onEndGKGodineProknjizeneDelegate, Me.onGKGodineProknjizeneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only the firm identifier and returns the channel's DataSet.
        ''' </summary>
        Public Function GKGodineZbogZakljucavanja(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GKGodineZbogZakljucavanja
            Return MyBase.Channel.GKGodineZbogZakljucavanja(FirmaID)
        End Function
        
        ''' <summary>
        ''' Begin/End pair forwarded to the channel for GKGodineZbogZakljucavanja.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKGodineZbogZakljucavanja(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKGodineZbogZakljucavanja
            Return MyBase.Channel.BeginGKGodineZbogZakljucavanja(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKGodineZbogZakljucavanja(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGKGodineZbogZakljucavanja
            Return MyBase.Channel.EndGKGodineZbogZakljucavanja(result)
        End Function
        
        ''' <summary>
        ''' Single-slot array: index 0 holds FirmaID.
        ''' </summary>
        Private Function OnBeginGKGodineZbogZakljucavanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginGKGodineZbogZakljucavanja(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the DataSet at index 0 for GKGodineZbogZakljucavanjaCompletedEventArgs.
        ''' </summary>
        Private Function OnEndGKGodineZbogZakljucavanja(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndGKGodineZbogZakljucavanja(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GKGodineZbogZakljucavanjaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGKGodineZbogZakljucavanjaCompleted(ByVal state As Object)
            If (Not (Me.GKGodineZbogZakljucavanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKGodineZbogZakljucavanjaCompleted(Me, New LineWin.CloudGK.GKGodineZbogZakljucavanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub GKGodineZbogZakljucavanjaAsync(ByVal FirmaID As String)
            Me.GKGodineZbogZakljucavanjaAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds a one-element argument array, so OnBeginGKGodineZbogZakljucavanja reads only
        ''' index 0.
        ''' </summary>
        Public Overloads Sub GKGodineZbogZakljucavanjaAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginGKGodineZbogZakljucavanjaDelegate Is Nothing) Then
                Me.onBeginGKGodineZbogZakljucavanjaDelegate = AddressOf Me.OnBeginGKGodineZbogZakljucavanja
            End If
            If (Me.onEndGKGodineZbogZakljucavanjaDelegate Is Nothing) Then
                Me.onEndGKGodineZbogZakljucavanjaDelegate = AddressOf Me.OnEndGKGodineZbogZakljucavanja
            End If
            If (Me.onGKGodineZbogZakljucavanjaCompletedDelegate Is Nothing) Then
                Me.onGKGodineZbogZakljucavanjaCompletedDelegate = AddressOf Me.OnGKGodineZbogZakljucavanjaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGKGodineZbogZakljucavanjaDelegate, New Object() {FirmaID}, Me.onEndGKGodineZbogZakljucavanjaDelegate, Me.onGKGodineZbogZakljucavanjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Period is passed through as a String with no checks. sMessage is sent and then
        ''' overwritten with the reply's message, as in GKGodineProknjizene.
        ''' </summary>
        Public Function PopulateGridNaloga(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGridNaloga
            Return MyBase.Channel.PopulateGridNaloga(FirmaID, Period, sMessage)
        End Function
        
        ''' <summary>
        ''' The ByRef sMessage on Begin only carries the outgoing value; the reply's message is
        ''' returned through EndPopulateGridNaloga.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNaloga(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGridNaloga
            Return MyBase.Channel.BeginPopulateGridNaloga(FirmaID, Period, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGridNaloga
            Return MyBase.Channel.EndPopulateGridNaloga(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Three slots read in packing order: FirmaID, Period and the outgoing sMessage.
        ''' </summary>
        Private Function OnBeginPopulateGridNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Period As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPopulateGridNaloga(FirmaID, Period, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, retVal}, so the event args receive the message at index 0 and the
        ''' DataSet at index 1.
        ''' </summary>
        Private Function OnEndPopulateGridNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridNaloga(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Skips the work when the PopulateGridNalogaCompleted event has no subscribers.
        ''' </summary>
        Private Sub OnPopulateGridNalogaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridNalogaCompleted(Me, New LineWin.CloudGK.PopulateGridNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub PopulateGridNalogaAsync(ByVal FirmaID As String, ByVal Period As String, ByVal sMessage As String)
            Me.PopulateGridNalogaAsync(FirmaID, Period, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID, Period and sMessage in the order OnBeginPopulateGridNaloga reads them.
        ''' </summary>
        Public Overloads Sub PopulateGridNalogaAsync(ByVal FirmaID As String, ByVal Period As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridNalogaDelegate Is Nothing) Then
                Me.onBeginPopulateGridNalogaDelegate = AddressOf Me.OnBeginPopulateGridNaloga
            End If
            If (Me.onEndPopulateGridNalogaDelegate Is Nothing) Then
                Me.onEndPopulateGridNalogaDelegate = AddressOf Me.OnEndPopulateGridNaloga
            End If
            If (Me.onPopulateGridNalogaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridNalogaCompletedDelegate = AddressOf Me.OnPopulateGridNalogaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGridNalogaDelegate, New Object() {FirmaID, Period, sMessage}, Me.onEndPopulateGridNalogaDelegate, Me.onPopulateGridNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Mirrors PopulateGridNaloga in its parameters, packing and result layout, but targets its
        ''' own contract operation and raises its own completed event.
        ''' </summary>
        Public Function PopulateGridNaloga_Stalna(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGridNaloga_Stalna
            Return MyBase.Channel.PopulateGridNaloga_Stalna(FirmaID, Period, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin/End pair forwarded to the channel. The returned message comes back only through
        ''' the ByRef parameter of EndPopulateGridNaloga_Stalna.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNaloga_Stalna(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGridNaloga_Stalna
            Return MyBase.Channel.BeginPopulateGridNaloga_Stalna(FirmaID, Period, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNaloga_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGridNaloga_Stalna
            Return MyBase.Channel.EndPopulateGridNaloga_Stalna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Slot order is FirmaID, Period, sMessage, the same as in OnBeginPopulateGridNaloga.
        ''' </summary>
        Private Function OnBeginPopulateGridNaloga_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Period As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPopulateGridNaloga_Stalna(FirmaID, Period, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Message at index 0 and DataSet at index 1, the layout
        ''' PopulateGridNaloga_StalnaCompletedEventArgs receives.
        ''' </summary>
        Private Function OnEndPopulateGridNaloga_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridNaloga_Stalna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Skips the work when the PopulateGridNaloga_StalnaCompleted event has no subscribers.
        ''' </summary>
        Private Sub OnPopulateGridNaloga_StalnaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridNaloga_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridNaloga_StalnaCompleted(Me, New LineWin.CloudGK.PopulateGridNaloga_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub PopulateGridNaloga_StalnaAsync(ByVal FirmaID As String, ByVal Period As String, ByVal sMessage As String)
            Me.PopulateGridNaloga_StalnaAsync(FirmaID, Period, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own delegate fields, so its calls never reach the PopulateGridNaloga handlers.
        ''' </summary>
        Public Overloads Sub PopulateGridNaloga_StalnaAsync(ByVal FirmaID As String, ByVal Period As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridNaloga_StalnaDelegate Is Nothing) Then
                Me.onBeginPopulateGridNaloga_StalnaDelegate = AddressOf Me.OnBeginPopulateGridNaloga_Stalna
            End If
            If (Me.onEndPopulateGridNaloga_StalnaDelegate Is Nothing) Then
                Me.onEndPopulateGridNaloga_StalnaDelegate = AddressOf Me.OnEndPopulateGridNaloga_Stalna
            End If
            If (Me.onPopulateGridNaloga_StalnaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridNaloga_StalnaCompletedDelegate = AddressOf Me.OnPopulateGridNaloga_StalnaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGridNaloga_StalnaDelegate, New Object() {FirmaID, Period, sMessage}, Me.onEndPopulateGridNaloga_StalnaDelegate, Me.onPopulateGridNaloga_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Tip is a Short forwarded unchanged; the call blocks until the channel returns the
        ''' DataSet.
        ''' </summary>
        Public Function ImportIzvoda_Pravila(ByVal FirmaID As String, ByVal Tip As Short) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.ImportIzvoda_Pravila
            Return MyBase.Channel.ImportIzvoda_Pravila(FirmaID, Tip)
        End Function
        
        ''' <summary>
        ''' Begin half of ImportIzvoda_Pravila. EndImportIzvoda_Pravila must receive the
        ''' IAsyncResult returned here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportIzvoda_Pravila(ByVal FirmaID As String, ByVal Tip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginImportIzvoda_Pravila
            Return MyBase.Channel.BeginImportIzvoda_Pravila(FirmaID, Tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet once the call started by BeginImportIzvoda_Pravila finishes,
        ''' blocking until then if it has not.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportIzvoda_Pravila(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndImportIzvoda_Pravila
            Return MyBase.Channel.EndImportIzvoda_Pravila(result)
        End Function
    End Class
End Namespace
