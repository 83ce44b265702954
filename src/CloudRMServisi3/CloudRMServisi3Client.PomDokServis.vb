' Passes calls from the rest of the program to a remote WCF service and returns what it sends
' back, in three styles: blocking calls on the channel, Begin/End pairs, and event-based Async
' methods. In the Async style, arguments are packed into an Object array and handed to
' ClientBase.InvokeAsync. The OnBegin method for that operation reads them back by index and
' starts the Begin call. When the call ends, the OnEnd method calls End and packs the outputs into
' a new Object array. The OnCompleted method then wraps that array in a typed event-args object
' and raises the Completed event. Every Begin must be closed with the matching End, using the same
' IAsyncResult. The delegates for each operation are created on first use and then reused from
' fields of the client.
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' The indexes read here must follow the element order of the array built in
        ''' Ugovori_ZENDELOR_ReportAsync, so adding, removing or reordering a parameter means changing
        ''' both places together. CType from Object converts between many types instead of failing,
        ''' so a shifted index can pass a wrong value without an exception. For example, NizUgovora
        ''' and nizSkladista are both strings and would swap silently.
        ''' </summary>
        Private Function OnBeginUgovori_ZENDELOR_Report(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NizUgovora As String = CType(inValues(1),String)
            Dim nizSkladista As String = CType(inValues(2),String)
            Dim nizGrupa As String = CType(inValues(3),String)
            ' Both dates are unboxed as given. Nothing here checks that odDatuma falls before
            ' doDatuma, so the service receives a reversed range unchanged.
            Dim odDatuma As Date = CType(inValues(4),Date)
            Dim doDatuma As Date = CType(inValues(5),Date)
            Dim samoOtvoreni As Boolean = CType(inValues(6),Boolean)
            Dim VI As Short = CType(inValues(7),Short)
            Dim KupDob As Short = CType(inValues(8),Short)
            Dim VrstaCijene As Short = CType(inValues(9),Short)
            ' sMessage is the last element, so the array must hold at least 11 items. With fewer,
            ' inValues(10) throws IndexOutOfRangeException before any request is sent.
            Dim sMessage As String = CType(inValues(10),String)
            ' callback and asyncState come straight from InvokeAsync and are passed on untouched,
            ' so that InvokeAsync can link the finished call back to this invocation.
            Return Me.BeginUgovori_ZENDELOR_Report(FirmaID, NizUgovora, nizSkladista, nizGrupa, odDatuma, doDatuma, samoOtvoreni, VI, KupDob, VrstaCijene, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The order of this array becomes e.Results in the completed handler and is what
        ''' Ugovori_ZENDELOR_ReportCompletedEventArgs receives: the message first, the DataSet second.
        ''' Keep that class in step with any change here.
        ''' </summary>
        Private Function OnEndUgovori_ZENDELOR_Report(ByVal result As System.IAsyncResult) As Object()
            ' sMessage starts at the default value for String and is only filled in through the
            ' ByRef argument of the End call. If End throws, no array is built, and the exception
            ' reaches the completed handler as e.Error.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' In this End signature the ByRef message comes before the IAsyncResult. Calls and
            ' overrides must keep that argument order.
            Dim retVal As System.Data.DataSet = Me.EndUgovori_ZENDELOR_Report(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs after OnEndUgovori_ZENDELOR_Report has produced the results array, or after the
        ''' call has failed. It is the only place where the Ugovori_ZENDELOR_ReportCompleted event
        ''' is raised.
        ''' </summary>
        Private Sub OnUgovori_ZENDELOR_ReportCompleted(ByVal state As Object)
            ' The event's backing field is Nothing while no handler is attached. In that case the
            ' results, and any error or cancellation, are dropped without notice.
            If (Not (Me.Ugovori_ZENDELOR_ReportCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes its completed-event args as state. A different object
                ' here would make CType throw InvalidCastException.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args. That class then reads its values from Results by position.
                RaiseEvent Ugovori_ZENDELOR_ReportCompleted(Me, New LineWin.CloudRMServisi3.Ugovori_ZENDELOR_ReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. Handlers then get Nothing in e.UserState and cannot tell
        ''' apart several calls started this way.
        ''' </summary>
        Public Overloads Sub Ugovori_ZENDELOR_ReportAsync(ByVal FirmaID As String, ByVal NizUgovora As String, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal samoOtvoreni As Boolean, ByVal VI As Short, ByVal KupDob As Short, ByVal VrstaCijene As Short, ByVal sMessage As String)
            Me.Ugovori_ZENDELOR_ReportAsync(FirmaID, NizUgovora, nizSkladista, nizGrupa, odDatuma, doDatuma, samoOtvoreni, VI, KupDob, VrstaCijene, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the report without blocking. The result arrives only through the
        ''' Ugovori_ZENDELOR_ReportCompleted event.
        ''' </summary>
        Public Overloads Sub Ugovori_ZENDELOR_ReportAsync(ByVal FirmaID As String, ByVal NizUgovora As String, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal samoOtvoreni As Boolean, ByVal VI As Short, ByVal KupDob As Short, ByVal VrstaCijene As Short, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three delegates is created only when its field is still Nothing. Later
            ' calls reuse the stored instances, so the field must never be set to a delegate for a
            ' different method.
            If (Me.onBeginUgovori_ZENDELOR_ReportDelegate Is Nothing) Then
                Me.onBeginUgovori_ZENDELOR_ReportDelegate = AddressOf Me.OnBeginUgovori_ZENDELOR_Report
            End If
            If (Me.onEndUgovori_ZENDELOR_ReportDelegate Is Nothing) Then
                Me.onEndUgovori_ZENDELOR_ReportDelegate = AddressOf Me.OnEndUgovori_ZENDELOR_Report
            End If
            If (Me.onUgovori_ZENDELOR_ReportCompletedDelegate Is Nothing) Then
                Me.onUgovori_ZENDELOR_ReportCompletedDelegate = AddressOf Me.OnUgovori_ZENDELOR_ReportCompleted
            End If
            ' This array is the contract for OnBeginUgovori_ZENDELOR_Report: FirmaID is index 0 and
            ' sMessage is index 10. sMessage is taken by value here, so the text the service sends
            ' back never reaches the caller's variable; it arrives only in the completed event's
            ' results.
            MyBase.InvokeAsync(Me.onBeginUgovori_ZENDELOR_ReportDelegate, New Object() {FirmaID, NizUgovora, nizSkladista, nizGrupa, odDatuma, doDatuma, samoOtvoreni, VI, KupDob, VrstaCijene, sMessage}, Me.onEndUgovori_ZENDELOR_ReportDelegate, Me.onUgovori_ZENDELOR_ReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Implements the interface with the request and response types themselves. The Advanced
        ''' setting hides it from IntelliSense by default, and the call goes directly to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function PomDok_PopulateGridServis(ByVal request As LineWin.CloudRMServisi3.PomDokRequest) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_PopulateGridServis
            Return MyBase.Channel.PomDok_PopulateGridServis(request)
        End Function
        
        ''' <summary>
        ''' Example: FirmaID "A", ID 5 and prikaziRealizovane 1 become the three fields of one
        ''' PomDokRequest. The ByteResponse then supplies sMessage, isZip and the returned bytes.
        ''' </summary>
        Public Overloads Function PomDok_PopulateGridServis(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi3.PomDokRequest = New LineWin.CloudRMServisi3.PomDokRequest()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            inValue.prikaziRealizovane = prikaziRealizovane
            ' The cast routes the call through the interface implementation above, so both
            ' overloads reach the channel by the same path.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).PomDok_PopulateGridServis(inValue)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            ' The bytes are returned exactly as received. isZip is only handed back to the caller,
            ' and nothing in this method unpacks the data.
            Return retVal.data
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginPomDok_PopulateGridServis(ByVal request As LineWin.CloudRMServisi3.PomDokRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_PopulateGridServis
            Return MyBase.Channel.BeginPomDok_PopulateGridServis(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the blocking overload. Close it with the End overload that
        ''' returns sMessage and isZip, or with the one that returns the whole ByteResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginPomDok_PopulateGridServis(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.PomDokRequest = New LineWin.CloudRMServisi3.PomDokRequest()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            inValue.prikaziRealizovane = prikaziRealizovane
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPomDok_PopulateGridServis(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndPomDok_PopulateGridServis(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_PopulateGridServis
            Return MyBase.Channel.EndPomDok_PopulateGridServis(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndPomDok_PopulateGridServis(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            ' Unpacks the ByteResponse the same way as the blocking overload: the message and the
            ' flag go out through ByRef parameters, and the bytes are the return value.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPomDok_PopulateGridServis(result)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, ID and prikaziRealizovane from indexes 0, 1 and 2, the order of the array
        ''' built in PomDok_PopulateGridServisAsync.
        ''' </summary>
        Private Function OnBeginPomDok_PopulateGridServis(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            ' The Async method always stores a boxed Byte here. If a boxed Integer such as 300
            ' were placed at this index, CType would throw OverflowException instead of truncating
            ' it.
            Dim prikaziRealizovane As Byte = CType(inValues(2),Byte)
            Return Me.BeginPomDok_PopulateGridServis(FirmaID, ID, prikaziRealizovane, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Output order is message, zip flag, then data.
        ''' PomDok_PopulateGridServisCompletedEventArgs relies on these three positions, so it must
        ''' change with this array.
        ''' </summary>
        Private Function OnEndPomDok_PopulateGridServis(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim retVal() As Byte = Me.EndPomDok_PopulateGridServis(result, sMessage, isZip)
            Return New Object() {sMessage, isZip, retVal}
        End Function
        
        ''' <summary>
        ''' Same path as the other completed handlers: the event is raised only when a handler is
        ''' attached, using the results from OnEndPomDok_PopulateGridServis.
        ''' </summary>
        Private Sub OnPomDok_PopulateGridServisCompleted(ByVal state As Object)
            If (Not (Me.PomDok_PopulateGridServisCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_PopulateGridServisCompleted(Me, New LineWin.CloudRMServisi3.PomDok_PopulateGridServisCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub PomDok_PopulateGridServisAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte)
            Me.PomDok_PopulateGridServisAsync(FirmaID, ID, prikaziRealizovane, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs the three arguments in the order that OnBeginPomDok_PopulateGridServis reads them:
        ''' FirmaID, ID, prikaziRealizovane.
        ''' </summary>
        Public Overloads Sub PomDok_PopulateGridServisAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByVal userState As Object)
            If (Me.onBeginPomDok_PopulateGridServisDelegate Is Nothing) Then
                Me.onBeginPomDok_PopulateGridServisDelegate = AddressOf Me.OnBeginPomDok_PopulateGridServis
            End If
            If (Me.onEndPomDok_PopulateGridServisDelegate Is Nothing) Then
                Me.onEndPomDok_PopulateGridServisDelegate = AddressOf Me.OnEndPomDok_PopulateGridServis
            End If
            If (Me.onPomDok_PopulateGridServisCompletedDelegate Is Nothing) Then
                Me.onPomDok_PopulateGridServisCompletedDelegate = AddressOf Me.OnPomDok_PopulateGridServisCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPomDok_PopulateGridServisDelegate, New Object() {FirmaID, ID, prikaziRealizovane}, Me.onEndPomDok_PopulateGridServisDelegate, Me.onPomDok_PopulateGridServisCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef on the channel contract, so the caller's text is sent with the
        ''' request, and the service's text replaces it when the call returns.
        ''' </summary>
        Public Overloads Function PomDok_Servis(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Sklad As Short, ByVal VS As Short, ByVal NizPom As String, ByVal IsNovi As Boolean, ByVal isBrisiStavke As Boolean, ByVal isPoBarKodovima As Boolean, ByVal ZagID2 As Integer, ByVal Sklad2 As Integer, ByVal isPotvrdjeno As Boolean, ByRef sMessage As String) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_Servis
            Return MyBase.Channel.PomDok_Servis(FirmaID, ZagID, VD, Sklad, VS, NizPom, IsNovi, isBrisiStavke, isPoBarKodovima, ZagID2, Sklad2, isPotvrdjeno, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is accepted ByRef but only sent here. The reply text arrives through
        ''' EndPomDok_Servis, not through this parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginPomDok_Servis(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Sklad As Short, ByVal VS As Short, ByVal NizPom As String, ByVal IsNovi As Boolean, ByVal isBrisiStavke As Boolean, ByVal isPoBarKodovima As Boolean, ByVal ZagID2 As Integer, ByVal Sklad2 As Integer, ByVal isPotvrdjeno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_Servis
            Return MyBase.Channel.BeginPomDok_Servis(FirmaID, ZagID, VD, Sklad, VS, NizPom, IsNovi, isBrisiStavke, isPoBarKodovima, ZagID2, Sklad2, isPotvrdjeno, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message comes before the IAsyncResult in this signature, the same as in the other
        ''' End method that has a ByRef output.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndPomDok_Servis(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_Servis
            Return MyBase.Channel.EndPomDok_Servis(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Thirteen values are read in fixed positions. ZagID2 and Sklad2, at 9 and 10, are both
        ''' Integer and would swap silently if the array order changed. Sklad at index 3 is a Short
        ''' while Sklad2 is an Integer, so the two cannot share a conversion.
        ''' </summary>
        Private Function OnBeginPomDok_Servis(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim VD As Short = CType(inValues(2),Short)
            Dim Sklad As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim NizPom As String = CType(inValues(5),String)
            Dim IsNovi As Boolean = CType(inValues(6),Boolean)
            Dim isBrisiStavke As Boolean = CType(inValues(7),Boolean)
            Dim isPoBarKodovima As Boolean = CType(inValues(8),Boolean)
            Dim ZagID2 As Integer = CType(inValues(9),Integer)
            Dim Sklad2 As Integer = CType(inValues(10),Integer)
            Dim isPotvrdjeno As Boolean = CType(inValues(11),Boolean)
            ' This local is the only copy passed to the Begin call. Whatever happens to it there
            ' never reaches the original caller's variable.
            Dim sMessage As String = CType(inValues(12),String)
            Return Me.BeginPomDok_Servis(FirmaID, ZagID, VD, Sklad, VS, NizPom, IsNovi, isBrisiStavke, isPoBarKodovima, ZagID2, Sklad2, isPotvrdjeno, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Output order is message first, then the String result. PomDok_ServisCompletedEventArgs
        ''' reads them in that order.
        ''' </summary>
        Private Function OnEndPomDok_Servis(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndPomDok_Servis(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PomDok_ServisCompleted only when a handler is attached. Otherwise the results and
        ''' any error are lost.
        ''' </summary>
        Private Sub OnPomDok_ServisCompleted(ByVal state As Object)
            If (Not (Me.PomDok_ServisCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_ServisCompleted(Me, New LineWin.CloudRMServisi3.PomDok_ServisCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here sMessage is ByVal, unlike in the blocking PomDok_Servis. The service's reply text
        ''' is available only from the completed event's results.
        ''' </summary>
        Public Overloads Sub PomDok_ServisAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Sklad As Short, ByVal VS As Short, ByVal NizPom As String, ByVal IsNovi As Boolean, ByVal isBrisiStavke As Boolean, ByVal isPoBarKodovima As Boolean, ByVal ZagID2 As Integer, ByVal Sklad2 As Integer, ByVal isPotvrdjeno As Boolean, ByVal sMessage As String)
            Me.PomDok_ServisAsync(FirmaID, ZagID, VD, Sklad, VS, NizPom, IsNovi, isBrisiStavke, isPoBarKodovima, ZagID2, Sklad2, isPotvrdjeno, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array must keep all 13 values in the order OnBeginPomDok_Servis reads them, with
        ''' sMessage last at index 12.
        ''' </summary>
        Public Overloads Sub PomDok_ServisAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Sklad As Short, ByVal VS As Short, ByVal NizPom As String, ByVal IsNovi As Boolean, ByVal isBrisiStavke As Boolean, ByVal isPoBarKodovima As Boolean, ByVal ZagID2 As Integer, ByVal Sklad2 As Integer, ByVal isPotvrdjeno As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPomDok_ServisDelegate Is Nothing) Then
                Me.onBeginPomDok_ServisDelegate = AddressOf Me.OnBeginPomDok_Servis
            End If
            If (Me.onEndPomDok_ServisDelegate Is Nothing) Then
                Me.onEndPomDok_ServisDelegate = AddressOf Me.OnEndPomDok_Servis
            End If
            If (Me.onPomDok_ServisCompletedDelegate Is Nothing) Then
                Me.onPomDok_ServisCompletedDelegate = AddressOf Me.OnPomDok_ServisCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPomDok_ServisDelegate, New Object() {FirmaID, ZagID, VD, Sklad, VS, NizPom, IsNovi, isBrisiStavke, isPoBarKodovima, ZagID2, Sklad2, isPotvrdjeno, sMessage}, Me.onEndPomDok_ServisDelegate, Me.onPomDok_ServisCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the service's String unchanged. Nothing here interprets it as success or
        ''' failure.
        ''' </summary>
        Public Overloads Function PomDok_DeleteZag(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_DeleteZag
            Return MyBase.Channel.PomDok_DeleteZag(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Begin and End for this operation go straight to the channel, with no request object or
        ''' ByRef outputs to unpack.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginPomDok_DeleteZag(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_DeleteZag
            Return MyBase.Channel.BeginPomDok_DeleteZag(FirmaID, ID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndPomDok_DeleteZag(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_DeleteZag
            Return MyBase.Channel.EndPomDok_DeleteZag(result)
        End Function
        
        ''' <summary>
        ''' FirmaID is at index 0 and ID at index 1, matching the two-element array built in
        ''' PomDok_DeleteZagAsync.
        ''' </summary>
        Private Function OnBeginPomDok_DeleteZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPomDok_DeleteZag(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The only output is the returned String, so the results array has a single element.
        ''' </summary>
        Private Function OnEndPomDok_DeleteZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPomDok_DeleteZag(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PomDok_DeleteZagCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnPomDok_DeleteZagCompleted(ByVal state As Object)
            If (Not (Me.PomDok_DeleteZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_DeleteZagCompleted(Me, New LineWin.CloudRMServisi3.PomDok_DeleteZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PomDok_DeleteZagAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.PomDok_DeleteZagAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegates on first use and starts the call with a two-element array.
        ''' </summary>
        Public Overloads Sub PomDok_DeleteZagAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginPomDok_DeleteZagDelegate Is Nothing) Then
                Me.onBeginPomDok_DeleteZagDelegate = AddressOf Me.OnBeginPomDok_DeleteZag
            End If
            If (Me.onEndPomDok_DeleteZagDelegate Is Nothing) Then
                Me.onEndPomDok_DeleteZagDelegate = AddressOf Me.OnEndPomDok_DeleteZag
            End If
            If (Me.onPomDok_DeleteZagCompletedDelegate Is Nothing) Then
                Me.onPomDok_DeleteZagCompletedDelegate = AddressOf Me.OnPomDok_DeleteZagCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPomDok_DeleteZagDelegate, New Object() {FirmaID, ID}, Me.onEndPomDok_DeleteZagDelegate, Me.onPomDok_DeleteZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has the same signature as PomDok_DeleteZag. Calling the wrong one of the two sends the
        ''' ID to the other operation without any compile-time error.
        ''' </summary>
        Public Overloads Function PomDok_DeleteSta(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_DeleteSta
            Return MyBase.Channel.PomDok_DeleteSta(FirmaID, ID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginPomDok_DeleteSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_DeleteSta
            Return MyBase.Channel.BeginPomDok_DeleteSta(FirmaID, ID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndPomDok_DeleteSta(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_DeleteSta
            Return MyBase.Channel.EndPomDok_DeleteSta(result)
        End Function
        
        ''' <summary>
        ''' The same index layout as OnBeginPomDok_DeleteZag: FirmaID at 0 and ID at 1.
        ''' </summary>
        Private Function OnBeginPomDok_DeleteSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPomDok_DeleteSta(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single String result for PomDok_DeleteStaCompletedEventArgs.
        ''' </summary>
        Private Function OnEndPomDok_DeleteSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPomDok_DeleteSta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PomDok_DeleteStaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnPomDok_DeleteStaCompleted(ByVal state As Object)
            If (Not (Me.PomDok_DeleteStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_DeleteStaCompleted(Me, New LineWin.CloudRMServisi3.PomDok_DeleteStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PomDok_DeleteStaAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.PomDok_DeleteStaAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call through InvokeAsync with the two arguments in OnBegin order.
        ''' </summary>
        Public Overloads Sub PomDok_DeleteStaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginPomDok_DeleteStaDelegate Is Nothing) Then
                Me.onBeginPomDok_DeleteStaDelegate = AddressOf Me.OnBeginPomDok_DeleteSta
            End If
            If (Me.onEndPomDok_DeleteStaDelegate Is Nothing) Then
                Me.onEndPomDok_DeleteStaDelegate = AddressOf Me.OnEndPomDok_DeleteSta
            End If
            If (Me.onPomDok_DeleteStaCompletedDelegate Is Nothing) Then
                Me.onPomDok_DeleteStaCompletedDelegate = AddressOf Me.OnPomDok_DeleteStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPomDok_DeleteStaDelegate, New Object() {FirmaID, ID}, Me.onEndPomDok_DeleteStaDelegate, Me.onPomDok_DeleteStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the DataSet produced by the service. FirmaID and Jezik are passed through
        ''' unchanged.
        ''' </summary>
        Public Overloads Function PomDok_CBOGodina(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_CBOGodina
            Return MyBase.Channel.PomDok_CBOGodina(FirmaID, Jezik)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginPomDok_CBOGodina(ByVal FirmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_CBOGodina
            Return MyBase.Channel.BeginPomDok_CBOGodina(FirmaID, Jezik, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndPomDok_CBOGodina(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_CBOGodina
            Return MyBase.Channel.EndPomDok_CBOGodina(result)
        End Function
        
        ''' <summary>
        ''' FirmaID is at index 0 and Jezik at index 1. Both are strings, so reversing them in the
        ''' array would pass the call without any exception.
        ''' </summary>
        Private Function OnBeginPomDok_CBOGodina(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Return Me.BeginPomDok_CBOGodina(FirmaID, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet is the only element of the results array.
        ''' </summary>
        Private Function OnEndPomDok_CBOGodina(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPomDok_CBOGodina(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PomDok_CBOGodinaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnPomDok_CBOGodinaCompleted(ByVal state As Object)
            If (Not (Me.PomDok_CBOGodinaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_CBOGodinaCompleted(Me, New LineWin.CloudRMServisi3.PomDok_CBOGodinaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PomDok_CBOGodinaAsync(ByVal FirmaID As String, ByVal Jezik As String)
            Me.PomDok_CBOGodinaAsync(FirmaID, Jezik, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates and starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub PomDok_CBOGodinaAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal userState As Object)
            If (Me.onBeginPomDok_CBOGodinaDelegate Is Nothing) Then
                Me.onBeginPomDok_CBOGodinaDelegate = AddressOf Me.OnBeginPomDok_CBOGodina
            End If
            If (Me.onEndPomDok_CBOGodinaDelegate Is Nothing) Then
                Me.onEndPomDok_CBOGodinaDelegate = AddressOf Me.OnEndPomDok_CBOGodina
            End If
            If (Me.onPomDok_CBOGodinaCompletedDelegate Is Nothing) Then
                Me.onPomDok_CBOGodinaCompletedDelegate = AddressOf Me.OnPomDok_CBOGodinaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPomDok_CBOGodinaDelegate, New Object() {FirmaID, Jezik}, Me.onEndPomDok_CBOGodinaDelegate, Me.onPomDok_CBOGodinaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Skladiste is an Integer while VS is a Short. DnevnaObrada, SamoSaKase and PoArtiklima
        ''' are Bytes, not Booleans, so callers pass numbers in the range 0 to 255.
        ''' </summary>
        Public Overloads Function PrometSmjene_PoSmjeniReport(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PrometSmjene_PoSmjeniReport
            Return MyBase.Channel.PrometSmjene_PoSmjeniReport(FirmaID, Skladiste, VS, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, PoArtiklima)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginPrometSmjene_PoSmjeniReport(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPrometSmjene_PoSmjeniReport
            Return MyBase.Channel.BeginPrometSmjene_PoSmjeniReport(FirmaID, Skladiste, VS, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, PoArtiklima, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndPrometSmjene_PoSmjeniReport(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPrometSmjene_PoSmjeniReport
            Return MyBase.Channel.EndPrometSmjene_PoSmjeniReport(result)
        End Function
        
        ''' <summary>
        ''' Eight values are read by position. OdSmjene and DoSmjene, at 3 and 4, are both Integer
        ''' and would swap silently if the Async array were reordered.
        ''' </summary>
        Private Function OnBeginPrometSmjene_PoSmjeniReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Integer = CType(inValues(1),Integer)
            Dim VS As Short = CType(inValues(2),Short)
            Dim OdSmjene As Integer = CType(inValues(3),Integer)
            Dim DoSmjene As Integer = CType(inValues(4),Integer)
            ' The three Byte values at indexes 5 to 7 must arrive boxed as Byte or as a value in
            ' range. Otherwise CType throws OverflowException before the request starts.
            Dim DnevnaObrada As Byte = CType(inValues(5),Byte)
            Dim SamoSaKase As Byte = CType(inValues(6),Byte)
            Dim PoArtiklima As Byte = CType(inValues(7),Byte)
            Return Me.BeginPrometSmjene_PoSmjeniReport(FirmaID, Skladiste, VS, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, PoArtiklima, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The report DataSet is the only element of the results array.
        ''' </summary>
        Private Function OnEndPrometSmjene_PoSmjeniReport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrometSmjene_PoSmjeniReport(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrometSmjene_PoSmjeniReportCompleted only when a handler is attached. Otherwise
        ''' the report and any error are discarded.
        ''' </summary>
        Private Sub OnPrometSmjene_PoSmjeniReportCompleted(ByVal state As Object)
            If (Not (Me.PrometSmjene_PoSmjeniReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrometSmjene_PoSmjeniReportCompleted(Me, New LineWin.CloudRMServisi3.PrometSmjene_PoSmjeniReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers receive Nothing in e.UserState.
        ''' </summary>
        Public Overloads Sub PrometSmjene_PoSmjeniReportAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte)
            Me.PrometSmjene_PoSmjeniReportAsync(FirmaID, Skladiste, VS, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, PoArtiklima, Nothing)
        End Sub
        
    End Class
    
End Namespace
