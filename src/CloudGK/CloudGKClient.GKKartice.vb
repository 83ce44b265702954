' Exposes operations of the ICloudGK service contract through a WCF ClientBase proxy, each
' reachable as a blocking call, a Begin/End pair and an event-based Async call. Blocking and
' Begin/End members forward straight to the base class Channel. An Async overload that takes
' userState caches three delegates in fields and passes them, with its arguments packed into an
' object array, to InvokeAsync. InvokeAsync runs the OnBegin delegate, which unpacks the array by
' fixed index into a Begin call. On completion it runs the OnEnd delegate, which calls End and
' packs any output parameter before the return value; the OnCompleted delegate then raises the
' operation's event with those results. GKKarticeDetaljiKnjizenja also gets overloads that wrap
' loose parameters into a KarticeReq and unwrap the KarticeResp.
Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Blocking call: returns the Boolean the service sends back, and any fault or
        ''' communication exception propagates to the caller unchanged.
        ''' </summary>
        Public Function GKPromjenaBrojaNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviBroj As String) As Boolean Implements LineWin.CloudGK.ICloudGK.GKPromjenaBrojaNaloga
            Return MyBase.Channel.GKPromjenaBrojaNaloga(FirmaID, VN, Nalog, DatNalog, NoviBroj)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. EditorBrowsable Advanced hides it from the default
        ''' IntelliSense list. The caller must later pass the returned IAsyncResult to
        ''' EndGKPromjenaBrojaNaloga to get the Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKPromjenaBrojaNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviBroj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKPromjenaBrojaNaloga
            Return MyBase.Channel.BeginGKPromjenaBrojaNaloga(FirmaID, VN, Nalog, DatNalog, NoviBroj, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginGKPromjenaBrojaNaloga finishes, then returns its
        ''' result or rethrows its failure. The IAsyncResult must come from that Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKPromjenaBrojaNaloga(ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndGKPromjenaBrojaNaloga
            Return MyBase.Channel.EndGKPromjenaBrojaNaloga(result)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this as the begin step. Index order must match the array built in
        ''' GKPromjenaBrojaNalogaAsync: 0 FirmaID, 1 VN, 2 Nalog, 3 DatNalog, 4 NoviBroj. DatNalog
        ''' was boxed into the array and is unboxed here; a wrong position would throw
        ''' InvalidCastException.
        ''' </summary>
        Private Function OnBeginGKPromjenaBrojaNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim DatNalog As Date = CType(inValues(3),Date)
            Dim NoviBroj As String = CType(inValues(4),String)
            Return Me.BeginGKPromjenaBrojaNaloga(FirmaID, VN, Nalog, DatNalog, NoviBroj, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this as the end step. The Boolean is boxed into a one-element array,
        ''' which reaches the completed event args as e.Results, so the result sits at index 0.
        ''' </summary>
        Private Function OnEndGKPromjenaBrojaNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndGKPromjenaBrojaNaloga(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this as the completion step, with an InvokeAsyncCompletedEventArgs as
        ''' state.
        ''' </summary>
        Private Sub OnGKPromjenaBrojaNalogaCompleted(ByVal state As Object)
            ' GKPromjenaBrojaNalogaCompletedEvent is the backing field VB creates for the event.
            ' If no handler is attached, the results, including any error, are dropped without
            ' notice.
            If (Not (Me.GKPromjenaBrojaNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKPromjenaBrojaNalogaCompleted(Me, New GKPromjenaBrojaNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload: passes Nothing as userState, so handlers cannot tell concurrent
        ''' calls of this operation apart by state.
        ''' </summary>
        Public Overloads Sub GKPromjenaBrojaNalogaAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviBroj As String)
            Me.GKPromjenaBrojaNalogaAsync(FirmaID, VN, Nalog, DatNalog, NoviBroj, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point: returns at once, and the result arrives through
        ''' GKPromjenaBrojaNalogaCompleted.
        ''' </summary>
        Public Overloads Sub GKPromjenaBrojaNalogaAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviBroj As String, ByVal userState As Object)
            ' Each of the three delegates is created on the first Async call and reused
            ' afterwards, so repeated calls allocate no new delegates. The checks are not locked,
            ' but a race at worst builds an equivalent delegate twice.
            If (Me.onBeginGKPromjenaBrojaNalogaDelegate Is Nothing) Then
                Me.onBeginGKPromjenaBrojaNalogaDelegate = AddressOf Me.OnBeginGKPromjenaBrojaNaloga
            End If
            If (Me.onEndGKPromjenaBrojaNalogaDelegate Is Nothing) Then
                Me.onEndGKPromjenaBrojaNalogaDelegate = AddressOf Me.OnEndGKPromjenaBrojaNaloga
            End If
            If (Me.onGKPromjenaBrojaNalogaCompletedDelegate Is Nothing) Then
                Me.onGKPromjenaBrojaNalogaCompletedDelegate = AddressOf Me.OnGKPromjenaBrojaNalogaCompleted
            End If
            ' The array order here fixes the indexes OnBeginGKPromjenaBrojaNaloga reads; adding or
            ' reordering a parameter needs both places changed together.
            MyBase.InvokeAsync(Me.onBeginGKPromjenaBrojaNalogaDelegate, New Object() {FirmaID, VN, Nalog, DatNalog, NoviBroj}, Me.onEndGKPromjenaBrojaNalogaDelegate, Me.onGKPromjenaBrojaNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef, so any value the channel writes into it during the call is visible to
        ''' the caller afterwards. The DataSet is returned as the channel delivers it.
        ''' </summary>
        Public Function GKPrometSvega(ByVal FirmaID As String, ByVal iVrsta As Integer, ByVal iPeriod As Integer, ByVal iSort As Integer, ByVal StanjeNaDan As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GKPrometSvega
            Return MyBase.Channel.GKPrometSvega(FirmaID, iVrsta, iPeriod, iSort, StanjeNaDan, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef here as well, so the channel can fill it when the call starts. The
        ''' message the operation returns is read later through EndGKPrometSvega.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKPrometSvega(ByVal FirmaID As String, ByVal iVrsta As Integer, ByVal iPeriod As Integer, ByVal iSort As Integer, ByVal StanjeNaDan As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKPrometSvega
            Return MyBase.Channel.BeginGKPrometSvega(FirmaID, iVrsta, iPeriod, iSort, StanjeNaDan, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills sMessage ByRef and returns the DataSet, blocking until the call started by
        ''' BeginGKPrometSvega completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKPrometSvega(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGKPrometSvega
            Return MyBase.Channel.EndGKPrometSvega(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the six-element array from GKPrometSvegaAsync in fixed order: 0 FirmaID, 1–3 the
        ''' Integer selectors, 4 StanjeNaDan, 5 sMessage. For example, {"F", 1, 2, 3, d, "m"} gives
        ''' iVrsta=1, iPeriod=2, iSort=3.
        ''' </summary>
        Private Function OnBeginGKPrometSvega(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iVrsta As Integer = CType(inValues(1),Integer)
            Dim iPeriod As Integer = CType(inValues(2),Integer)
            Dim iSort As Integer = CType(inValues(3),Integer)
            Dim StanjeNaDan As Date = CType(inValues(4),Date)
            ' This local is only what goes into the Begin call. Anything written to it ByRef stays
            ' here; the returned message is collected in OnEndGKPrometSvega.
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginGKPrometSvega(FirmaID, iVrsta, iPeriod, iSort, StanjeNaDan, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndGKPrometSvega(ByVal result As System.IAsyncResult) As Object()
            ' Starts from the default String value, Nothing, so that a local exists for
            ' EndGKPrometSvega to fill ByRef.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndGKPrometSvega(sMessage, result)
            ' Output parameter first, return value second. The completed event args therefore see
            ' e.Results(0) as the message and e.Results(1) as the DataSet.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises GKPrometSvegaCompleted only when a handler is attached, wrapping the results,
        ''' error, cancel flag and user state.
        ''' </summary>
        Private Sub OnGKPrometSvegaCompleted(ByVal state As Object)
            If (Not (Me.GKPrometSvegaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKPrometSvegaCompleted(Me, New GKPrometSvegaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as the overload below with userState Nothing. sMessage is ByVal here, so nothing
        ''' written back is visible to the caller; the returned message is available only through
        ''' the completed event.
        ''' </summary>
        Public Overloads Sub GKPrometSvegaAsync(ByVal FirmaID As String, ByVal iVrsta As Integer, ByVal iPeriod As Integer, ByVal iSort As Integer, ByVal StanjeNaDan As Date, ByVal sMessage As String)
            Me.GKPrometSvegaAsync(FirmaID, iVrsta, iPeriod, iSort, StanjeNaDan, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GKPrometSvega without blocking. The three delegates are cached on first use, and
        ''' the arguments travel to OnBeginGKPrometSvega as a six-element array.
        ''' </summary>
        Public Overloads Sub GKPrometSvegaAsync(ByVal FirmaID As String, ByVal iVrsta As Integer, ByVal iPeriod As Integer, ByVal iSort As Integer, ByVal StanjeNaDan As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGKPrometSvegaDelegate Is Nothing) Then
                Me.onBeginGKPrometSvegaDelegate = AddressOf Me.OnBeginGKPrometSvega
            End If
            If (Me.onEndGKPrometSvegaDelegate Is Nothing) Then
                Me.onEndGKPrometSvegaDelegate = AddressOf Me.OnEndGKPrometSvega
            End If
            If (Me.onGKPrometSvegaCompletedDelegate Is Nothing) Then
                Me.onGKPrometSvegaCompletedDelegate = AddressOf Me.OnGKPrometSvegaCompleted
            End If
            ' The argument order must match the indexes in OnBeginGKPrometSvega.
            MyBase.InvokeAsync(Me.onBeginGKPrometSvegaDelegate, New Object() {FirmaID, iVrsta, iPeriod, iSort, StanjeNaDan, sMessage}, Me.onEndGKPrometSvegaDelegate, Me.onGKPrometSvegaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-level form: takes and returns whole request and response objects and forwards
        ''' them to the channel untouched. Hidden from default IntelliSense in favour of the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GKKarticeDetaljiKnjizenja(ByVal request As LineWin.CloudGK.KarticeReq) As LineWin.CloudGK.KarticeResp Implements LineWin.CloudGK.ICloudGK.GKKarticeDetaljiKnjizenja
            Return MyBase.Channel.GKKarticeDetaljiKnjizenja(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: copies the six parameters into a new KarticeReq, makes the contract
        ''' call, then splits the KarticeResp. The message goes to sMsg (marked Out, so the caller
        ''' need not initialise it) and bajtovi is returned.
        ''' </summary>
        Public Function GKKarticeDetaljiKnjizenja(ByVal FirmaID As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal xKonto As String, ByVal xObrJed As String, ByVal xPartner As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sMsg As String) As Byte()
            Dim inValue As LineWin.CloudGK.KarticeReq = New LineWin.CloudGK.KarticeReq()
            inValue.FirmaID = FirmaID
            inValue.odDatuma = odDatuma
            inValue.doDatuma = doDatuma
            inValue.xKonto = xKonto
            inValue.xObrJed = xObrJed
            inValue.xPartner = xPartner
            ' The cast makes this call go through the ICloudGK implementation above, and from
            ' there to Channel, rather than back into this overload.
            Dim retVal As LineWin.CloudGK.KarticeResp = CType(Me,LineWin.CloudGK.ICloudGK).GKKarticeDetaljiKnjizenja(inValue)
            ' sMsg is assigned before the return, so callers always get the response's message
            ' alongside the bytes.
            sMsg = retVal.sMsg
            Return retVal.bajtovi
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKKarticeDetaljiKnjizenja(ByVal request As LineWin.CloudGK.KarticeReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKKarticeDetaljiKnjizenja
            Return MyBase.Channel.BeginGKKarticeDetaljiKnjizenja(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same KarticeReq as the blocking overload and starts the contract-level Begin
        ''' call. OnBeginGKKarticeDetaljiKnjizenja uses this overload to avoid handling the request
        ''' object itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKKarticeDetaljiKnjizenja(ByVal FirmaID As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal xKonto As String, ByVal xObrJed As String, ByVal xPartner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudGK.KarticeReq = New LineWin.CloudGK.KarticeReq()
            inValue.FirmaID = FirmaID
            inValue.odDatuma = odDatuma
            inValue.doDatuma = doDatuma
            inValue.xKonto = xKonto
            inValue.xObrJed = xObrJed
            inValue.xPartner = xPartner
            ' Dispatches through the interface so the request-object Begin implementation, and
            ' from there Channel, handles the call.
            Return CType(Me,LineWin.CloudGK.ICloudGK).BeginGKKarticeDetaljiKnjizenja(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw KarticeResp for a call started by either Begin overload; both end up at
        ''' the same channel Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKKarticeDetaljiKnjizenja(ByVal result As System.IAsyncResult) As LineWin.CloudGK.KarticeResp Implements LineWin.CloudGK.ICloudGK.EndGKKarticeDetaljiKnjizenja
            Return MyBase.Channel.EndGKKarticeDetaljiKnjizenja(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the response into sMsg and the byte array, the same way the blocking convenience
        ''' overload does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKKarticeDetaljiKnjizenja(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMsg As String) As Byte()
            Dim retVal As LineWin.CloudGK.KarticeResp = CType(Me,LineWin.CloudGK.ICloudGK).EndGKKarticeDetaljiKnjizenja(result)
            sMsg = retVal.sMsg
            Return retVal.bajtovi
        End Function
        
        ''' <summary>
        ''' Index order matches the array in GKKarticeDetaljiKnjizenjaAsync: 0 FirmaID, 1 odDatuma,
        ''' 2 doDatuma, 3 xKonto, 4 xObrJed, 5 xPartner. It has no message slot, because this
        ''' operation's message only comes back in the response.
        ''' </summary>
        Private Function OnBeginGKKarticeDetaljiKnjizenja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim odDatuma As Date = CType(inValues(1),Date)
            Dim doDatuma As Date = CType(inValues(2),Date)
            Dim xKonto As String = CType(inValues(3),String)
            Dim xObrJed As String = CType(inValues(4),String)
            Dim xPartner As String = CType(inValues(5),String)
            Return Me.BeginGKKarticeDetaljiKnjizenja(FirmaID, odDatuma, doDatuma, xKonto, xObrJed, xPartner, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs {sMsg, bytes}, so the completed event args get the message at index 0 and the byte
        ''' array at index 1.
        ''' </summary>
        Private Function OnEndGKKarticeDetaljiKnjizenja(ByVal result As System.IAsyncResult) As Object()
            Dim sMsg As String = Me.GetDefaultValueForInitialization(Of String)
            ' Calls the unwrapping End overload, which assigns sMsg ByRef from the response. The
            ' default value set just above is overwritten on success.
            Dim retVal() As Byte = Me.EndGKKarticeDetaljiKnjizenja(result, sMsg)
            Return New Object() {sMsg, retVal}
        End Function
        
        ''' <summary>
        ''' Skips raising when GKKarticeDetaljiKnjizenjaCompleted has no handler, so the downloaded
        ''' bytes are then discarded.
        ''' </summary>
        Private Sub OnGKKarticeDetaljiKnjizenjaCompleted(ByVal state As Object)
            If (Not (Me.GKKarticeDetaljiKnjizenjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKKarticeDetaljiKnjizenjaCompleted(Me, New GKKarticeDetaljiKnjizenjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GKKarticeDetaljiKnjizenjaAsync(ByVal FirmaID As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal xKonto As String, ByVal xObrJed As String, ByVal xPartner As String)
            Me.GKKarticeDetaljiKnjizenjaAsync(FirmaID, odDatuma, doDatuma, xKonto, xObrJed, xPartner, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of GKKarticeDetaljiKnjizenja. The result is delivered as message plus
        ''' bytes through the completed event.
        ''' </summary>
        Public Overloads Sub GKKarticeDetaljiKnjizenjaAsync(ByVal FirmaID As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal xKonto As String, ByVal xObrJed As String, ByVal xPartner As String, ByVal userState As Object)
            If (Me.onBeginGKKarticeDetaljiKnjizenjaDelegate Is Nothing) Then
                Me.onBeginGKKarticeDetaljiKnjizenjaDelegate = AddressOf Me.OnBeginGKKarticeDetaljiKnjizenja
            End If
            If (Me.onEndGKKarticeDetaljiKnjizenjaDelegate Is Nothing) Then
                Me.onEndGKKarticeDetaljiKnjizenjaDelegate = AddressOf Me.OnEndGKKarticeDetaljiKnjizenja
            End If
            If (Me.onGKKarticeDetaljiKnjizenjaCompletedDelegate Is Nothing) Then
                Me.onGKKarticeDetaljiKnjizenjaCompletedDelegate = AddressOf Me.OnGKKarticeDetaljiKnjizenjaCompleted
            End If
            ' The six-element array order must stay in step with OnBeginGKKarticeDetaljiKnjizenja.
            MyBase.InvokeAsync(Me.onBeginGKKarticeDetaljiKnjizenjaDelegate, New Object() {FirmaID, odDatuma, doDatuma, xKonto, xObrJed, xPartner}, Me.onEndGKKarticeDetaljiKnjizenjaDelegate, Me.onGKKarticeDetaljiKnjizenjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the eight inputs and the ByRef sMessage to the channel, and returns whatever
        ''' DataSet the service sends.
        ''' </summary>
        Public Function GKKarticeIzvjestajObrJed(ByVal FirmaID As String, ByVal NazivIzvjestaja As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal PoDefiniciji As Boolean, ByVal bSamoTekuci As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GKKarticeIzvjestajObrJed
            Return MyBase.Channel.GKKarticeIzvjestajObrJed(FirmaID, NazivIzvjestaja, Niz1, Niz2, odDatuma, doDatuma, PoDefiniciji, bSamoTekuci, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts GKKarticeIzvjestajObrJed without blocking. The message the operation returns is
        ''' read through EndGKKarticeIzvjestajObrJed's ByRef parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKKarticeIzvjestajObrJed(ByVal FirmaID As String, ByVal NazivIzvjestaja As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal PoDefiniciji As Boolean, ByVal bSamoTekuci As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKKarticeIzvjestajObrJed
            Return MyBase.Channel.BeginGKKarticeIzvjestajObrJed(FirmaID, NazivIzvjestaja, Niz1, Niz2, odDatuma, doDatuma, PoDefiniciji, bSamoTekuci, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Output parameter comes before the IAsyncResult in the signature. It is filled ByRef once
        ''' the call completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKKarticeIzvjestajObrJed(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGKKarticeIzvjestajObrJed
            Return MyBase.Channel.EndGKKarticeIzvjestajObrJed(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Nine slots, in the order built by GKKarticeIzvjestajObrJedAsync: 0 FirmaID, 1
        ''' NazivIzvjestaja, 2 Niz1, 3 Niz2, 4 odDatuma, 5 doDatuma, 6 PoDefiniciji, 7 bSamoTekuci,
        ''' 8 sMessage. The two Booleans and two Dates are unboxed from the array.
        ''' </summary>
        Private Function OnBeginGKKarticeIzvjestajObrJed(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NazivIzvjestaja As String = CType(inValues(1),String)
            Dim Niz1 As String = CType(inValues(2),String)
            Dim Niz2 As String = CType(inValues(3),String)
            Dim odDatuma As Date = CType(inValues(4),Date)
            Dim doDatuma As Date = CType(inValues(5),Date)
            Dim PoDefiniciji As Boolean = CType(inValues(6),Boolean)
            Dim bSamoTekuci As Boolean = CType(inValues(7),Boolean)
            ' The outgoing message value, taken from slot 8. The returned one is collected
            ' separately in OnEndGKKarticeIzvjestajObrJed.
            Dim sMessage As String = CType(inValues(8),String)
            Return Me.BeginGKKarticeIzvjestajObrJed(FirmaID, NazivIzvjestaja, Niz1, Niz2, odDatuma, doDatuma, PoDefiniciji, bSamoTekuci, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, DataSet}: e.Results(0) is the message and e.Results(1) the report
        ''' data.
        ''' </summary>
        Private Function OnEndGKKarticeIzvjestajObrJed(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndGKKarticeIzvjestajObrJed(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnGKKarticeIzvjestajObrJedCompleted(ByVal state As Object)
            If (Not (Me.GKKarticeIzvjestajObrJedCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKKarticeIzvjestajObrJedCompleted(Me, New GKKarticeIzvjestajObrJedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. sMessage is ByVal here, so the caller sees the returned
        ''' message only in the completed event.
        ''' </summary>
        Public Overloads Sub GKKarticeIzvjestajObrJedAsync(ByVal FirmaID As String, ByVal NazivIzvjestaja As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal PoDefiniciji As Boolean, ByVal bSamoTekuci As Boolean, ByVal sMessage As String)
            Me.GKKarticeIzvjestajObrJedAsync(FirmaID, NazivIzvjestaja, Niz1, Niz2, odDatuma, doDatuma, PoDefiniciji, bSamoTekuci, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates once, then queues the nine arguments through InvokeAsync. The
        ''' array order must match the indexes in OnBeginGKKarticeIzvjestajObrJed.
        ''' </summary>
        Public Overloads Sub GKKarticeIzvjestajObrJedAsync(ByVal FirmaID As String, ByVal NazivIzvjestaja As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal PoDefiniciji As Boolean, ByVal bSamoTekuci As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGKKarticeIzvjestajObrJedDelegate Is Nothing) Then
                Me.onBeginGKKarticeIzvjestajObrJedDelegate = AddressOf Me.OnBeginGKKarticeIzvjestajObrJed
            End If
            If (Me.onEndGKKarticeIzvjestajObrJedDelegate Is Nothing) Then
                Me.onEndGKKarticeIzvjestajObrJedDelegate = AddressOf Me.OnEndGKKarticeIzvjestajObrJed
            End If
            If (Me.onGKKarticeIzvjestajObrJedCompletedDelegate Is Nothing) Then
                Me.onGKKarticeIzvjestajObrJedCompletedDelegate = AddressOf Me.OnGKKarticeIzvjestajObrJedCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGKKarticeIzvjestajObrJedDelegate, New Object() {FirmaID, NazivIzvjestaja, Niz1, Niz2, odDatuma, doDatuma, PoDefiniciji, bSamoTekuci, sMessage}, Me.onEndGKKarticeIzvjestajObrJedDelegate, Me.onGKKarticeIzvjestajObrJedCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The widest operation here: eleven inputs plus the ByRef sMessage, forwarded unchanged to
        ''' the channel.
        ''' </summary>
        Public Function KarticeIzvjestajiBrzi(ByVal FirmaID As String, ByVal nazivIzvjestaja As String, ByVal xPar1 As String, ByVal xPar2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal datum1 As Date, ByVal datum2 As Date, ByVal xNizResursa As String, ByVal isPromet As Boolean, ByVal SamoTekuciPeriod As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KarticeIzvjestajiBrzi
            Return MyBase.Channel.KarticeIzvjestajiBrzi(FirmaID, nazivIzvjestaja, xPar1, xPar2, Par3, Par4, datum1, datum2, xNizResursa, isPromet, SamoTekuciPeriod, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts KarticeIzvjestajiBrzi without blocking. The caller pairs the returned
        ''' IAsyncResult with EndKarticeIzvjestajiBrzi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKarticeIzvjestajiBrzi(ByVal FirmaID As String, ByVal nazivIzvjestaja As String, ByVal xPar1 As String, ByVal xPar2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal datum1 As Date, ByVal datum2 As Date, ByVal xNizResursa As String, ByVal isPromet As Boolean, ByVal SamoTekuciPeriod As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKarticeIzvjestajiBrzi
            Return MyBase.Channel.BeginKarticeIzvjestajiBrzi(FirmaID, nazivIzvjestaja, xPar1, xPar2, Par3, Par4, datum1, datum2, xNizResursa, isPromet, SamoTekuciPeriod, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKarticeIzvjestajiBrzi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKarticeIzvjestajiBrzi
            Return MyBase.Channel.EndKarticeIzvjestajiBrzi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Twelve slots, indexes 0 to 11, in the order built by KarticeIzvjestajiBrziAsync. Strings
        ''' sit at 0–5 and 8, Dates at 6–7, Booleans at 9–10 and the message at 11. Moving any one
        ''' shifts every later index.
        ''' </summary>
        Private Function OnBeginKarticeIzvjestajiBrzi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim nazivIzvjestaja As String = CType(inValues(1),String)
            Dim xPar1 As String = CType(inValues(2),String)
            Dim xPar2 As String = CType(inValues(3),String)
            Dim Par3 As String = CType(inValues(4),String)
            Dim Par4 As String = CType(inValues(5),String)
            Dim datum1 As Date = CType(inValues(6),Date)
            Dim datum2 As Date = CType(inValues(7),Date)
            Dim xNizResursa As String = CType(inValues(8),String)
            Dim isPromet As Boolean = CType(inValues(9),Boolean)
            Dim SamoTekuciPeriod As Boolean = CType(inValues(10),Boolean)
            ' Last slot, index 11. Anything written to this local ByRef is not returned; the
            ' result message comes from the End call.
            Dim sMessage As String = CType(inValues(11),String)
            Return Me.BeginKarticeIzvjestajiBrzi(FirmaID, nazivIzvjestaja, xPar1, xPar2, Par3, Par4, datum1, datum2, xNizResursa, isPromet, SamoTekuciPeriod, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Output parameter before return value, giving e.Results(0) the message and e.Results(1)
        ''' the DataSet.
        ''' </summary>
        Private Function OnEndKarticeIzvjestajiBrzi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndKarticeIzvjestajiBrzi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises KarticeIzvjestajiBrziCompleted only when a handler is attached; otherwise the
        ''' completion is ignored.
        ''' </summary>
        Private Sub OnKarticeIzvjestajiBrziCompleted(ByVal state As Object)
            If (Not (Me.KarticeIzvjestajiBrziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KarticeIzvjestajiBrziCompleted(Me, New KarticeIzvjestajiBrziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub KarticeIzvjestajiBrziAsync(ByVal FirmaID As String, ByVal nazivIzvjestaja As String, ByVal xPar1 As String, ByVal xPar2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal datum1 As Date, ByVal datum2 As Date, ByVal xNizResursa As String, ByVal isPromet As Boolean, ByVal SamoTekuciPeriod As Boolean, ByVal sMessage As String)
            Me.KarticeIzvjestajiBrziAsync(FirmaID, nazivIzvjestaja, xPar1, xPar2, Par3, Par4, datum1, datum2, xNizResursa, isPromet, SamoTekuciPeriod, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other Async methods: lazily cached delegates, arguments packed in
        ''' the order OnBeginKarticeIzvjestajiBrzi expects.
        ''' </summary>
        Public Overloads Sub KarticeIzvjestajiBrziAsync(ByVal FirmaID As String, ByVal nazivIzvjestaja As String, ByVal xPar1 As String, ByVal xPar2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal datum1 As Date, ByVal datum2 As Date, ByVal xNizResursa As String, ByVal isPromet As Boolean, ByVal SamoTekuciPeriod As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKarticeIzvjestajiBrziDelegate Is Nothing) Then
                Me.onBeginKarticeIzvjestajiBrziDelegate = AddressOf Me.OnBeginKarticeIzvjestajiBrzi
            End If
            If (Me.onEndKarticeIzvjestajiBrziDelegate Is Nothing) Then
                Me.onEndKarticeIzvjestajiBrziDelegate = AddressOf Me.OnEndKarticeIzvjestajiBrzi
            End If
            If (Me.onKarticeIzvjestajiBrziCompletedDelegate Is Nothing) Then
                Me.onKarticeIzvjestajiBrziCompletedDelegate = AddressOf Me.OnKarticeIzvjestajiBrziCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKarticeIzvjestajiBrziDelegate, New Object() {FirmaID, nazivIzvjestaja, xPar1, xPar2, Par3, Par4, datum1, datum2, xNizResursa, isPromet, SamoTekuciPeriod, sMessage}, Me.onEndKarticeIzvjestajiBrziDelegate, Me.onKarticeIzvjestajiBrziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' No ByRef message on this operation: only the three strings go out and only a DataSet
        ''' comes back.
        ''' </summary>
        Public Function KarticeIzvjestajBrziCrnaLista(ByVal ZaKupca As String, ByVal ZProps As String, ByVal xNizResursa As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KarticeIzvjestajBrziCrnaLista
            Return MyBase.Channel.KarticeIzvjestajBrziCrnaLista(ZaKupca, ZProps, xNizResursa)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKarticeIzvjestajBrziCrnaLista(ByVal ZaKupca As String, ByVal ZProps As String, ByVal xNizResursa As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKarticeIzvjestajBrziCrnaLista
            Return MyBase.Channel.BeginKarticeIzvjestajBrziCrnaLista(ZaKupca, ZProps, xNizResursa, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKarticeIzvjestajBrziCrnaLista(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKarticeIzvjestajBrziCrnaLista
            Return MyBase.Channel.EndKarticeIzvjestajBrziCrnaLista(result)
        End Function
        
        ''' <summary>
        ''' Three slots: 0 ZaKupca, 1 ZProps, 2 xNizResursa.
        ''' </summary>
        Private Function OnBeginKarticeIzvjestajBrziCrnaLista(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim ZaKupca As String = CType(inValues(0),String)
            Dim ZProps As String = CType(inValues(1),String)
            Dim xNizResursa As String = CType(inValues(2),String)
            Return Me.BeginKarticeIzvjestajBrziCrnaLista(ZaKupca, ZProps, xNizResursa, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no output parameter, the result array holds only the DataSet, at index 0.
        ''' </summary>
        Private Function OnEndKarticeIzvjestajBrziCrnaLista(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndKarticeIzvjestajBrziCrnaLista(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnKarticeIzvjestajBrziCrnaListaCompleted(ByVal state As Object)
            If (Not (Me.KarticeIzvjestajBrziCrnaListaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KarticeIzvjestajBrziCrnaListaCompleted(Me, New KarticeIzvjestajBrziCrnaListaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload that takes one.
        ''' </summary>
        Public Overloads Sub KarticeIzvjestajBrziCrnaListaAsync(ByVal ZaKupca As String, ByVal ZProps As String, ByVal xNizResursa As String)
            Me.KarticeIzvjestajBrziCrnaListaAsync(ZaKupca, ZProps, xNizResursa, Nothing)
        End Sub
        
    End Class
    
End Namespace
