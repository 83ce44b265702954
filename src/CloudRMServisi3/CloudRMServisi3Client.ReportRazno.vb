' Client-side proxy for several report and partner-info service operations, built on WCF
' ClientBase over the ICloudRMServisi3 contract. Each operation comes in up to three styles: a
' blocking call, a Begin/End pair, and an event-based Async method. The flat-parameter overloads
' copy their arguments into a request message object (PartnerInfoReq, Request9Params or
' Request8Params), send it through the interface implementation that forwards to MyBase.Channel,
' and unpack the response into a return value plus ByRef out values. For the Async style,
' ClientBase.InvokeAsync is handed lazily cached delegates that rebuild typed arguments from an
' object array, finish the call into a result array, and raise the matching Completed event. The
' array index order used when packing and unpacking is shared between these steps and must stay
' identical.
Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Begin delegate run by ClientBase.InvokeAsync: it receives the argument array built in
        ''' Report_ProdajaPoKupcimaAsync and casts each slot back to its parameter type by position,
        ''' so index 0 is FirmaID and index 12 is StronoPrij; reordering either side silently
        ''' mismatches arguments or fails the cast.
        ''' </summary>
        Private Function OnBeginReport_ProdajaPoKupcima(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim odDatuma As Date = CType(inValues(2),Date)
            Dim doDatuma As Date = CType(inValues(3),Date)
            Dim GroupPolja As String = CType(inValues(4),String)
            Dim KontrolnoPolje As Short = CType(inValues(5),Short)
            Dim StatusKnjizeno As Byte = CType(inValues(6),Byte)
            Dim BarKod As Boolean = CType(inValues(7),Boolean)
            Dim ProizvUvoznik As Byte = CType(inValues(8),Byte)
            Dim ObrJedPrimalac As Byte = CType(inValues(9),Byte)
            Dim Jezik As String = CType(inValues(10),String)
            Dim VrstaJM As Short = CType(inValues(11),Short)
            Dim StronoPrij As Short = CType(inValues(12),Short)
            ' The IAsyncResult returned here is what InvokeAsync later hands to
            ' OnEndReport_ProdajaPoKupcima, so callback and asyncState must be passed through
            ' unchanged.
            Return Me.BeginReport_ProdajaPoKupcima(FirmaID, DS, odDatuma, doDatuma, GroupPolja, KontrolnoPolje, StatusKnjizeno, BarKod, ProizvUvoznik, ObrJedPrimalac, Jezik, VrstaJM, StronoPrij, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate: completes the pending call and flattens the out values and the payload
        ''' into one object array that becomes the Results of the completed-event arguments.
        ''' </summary>
        Private Function OnEndReport_ProdajaPoKupcima(ByVal result As System.IAsyncResult) As Object()
            ' ByRef locals need an initial value; GetDefaultValueForInitialization yields the type
            ' default (Nothing for String, False for Boolean) until EndReport_ProdajaPoKupcima
            ' overwrites them.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim retVal() As Byte = Me.EndReport_ProdajaPoKupcima(result, sMessage, isZip)
            ' Slot order is sMessage at 0, isZip at 1, the byte payload at 2; the completed-event
            ' args receive this array as is, so whatever reads e.Results depends on these
            ' positions.
            Return New Object() {sMessage, isZip, retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate: InvokeAsync passes it an InvokeAsyncCompletedEventArgs holding the
        ''' result array, any error, the cancelled flag and the caller's userState.
        ''' </summary>
        Private Sub OnReport_ProdajaPoKupcimaCompleted(ByVal state As Object)
            ' Report_ProdajaPoKupcimaCompletedEvent is the backing field of the event; when no
            ' handler is attached the cast and the event-args allocation are skipped.
            If (Not (Me.Report_ProdajaPoKupcimaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                ' Error and Cancelled are forwarded instead of thrown, so a failed call shows up
                ' only through the event arguments.
                RaiseEvent Report_ProdajaPoKupcimaCompleted(Me, New Report_ProdajaPoKupcimaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers cannot tell
        ''' concurrent calls of this overload apart by state.
        ''' </summary>
        Public Overloads Sub Report_ProdajaPoKupcimaAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short)
            Me.Report_ProdajaPoKupcimaAsync(FirmaID, DS, odDatuma, doDatuma, GroupPolja, KontrolnoPolje, StatusKnjizeno, BarKod, ProizvUvoznik, ObrJedPrimalac, Jezik, VrstaJM, StronoPrij, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point: returns at once, and the result arrives through
        ''' Report_ProdajaPoKupcimaCompleted.
        ''' </summary>
        Public Overloads Sub Report_ProdajaPoKupcimaAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short, ByVal userState As Object)
            ' Each of the three delegates is created on first use and kept in its field, so later
            ' calls reuse the same instances instead of allocating new ones.
            If (Me.onBeginReport_ProdajaPoKupcimaDelegate Is Nothing) Then
                Me.onBeginReport_ProdajaPoKupcimaDelegate = AddressOf Me.OnBeginReport_ProdajaPoKupcima
            End If
            If (Me.onEndReport_ProdajaPoKupcimaDelegate Is Nothing) Then
                Me.onEndReport_ProdajaPoKupcimaDelegate = AddressOf Me.OnEndReport_ProdajaPoKupcima
            End If
            If (Me.onReport_ProdajaPoKupcimaCompletedDelegate Is Nothing) Then
                Me.onReport_ProdajaPoKupcimaCompletedDelegate = AddressOf Me.OnReport_ProdajaPoKupcimaCompleted
            End If
            ' The array order here must match the indexes read back in
            ' OnBeginReport_ProdajaPoKupcima; userState travels with the call and comes back as
            ' UserState in the completed event.
            Me.InvokeAsync(Me.onBeginReport_ProdajaPoKupcimaDelegate, New Object() {FirmaID, DS, odDatuma, doDatuma, GroupPolja, KontrolnoPolje, StatusKnjizeno, BarKod, ProizvUvoznik, ObrJedPrimalac, Jezik, VrstaJM, StronoPrij}, Me.onEndReport_ProdajaPoKupcimaDelegate, Me.onReport_ProdajaPoKupcimaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation for the message-shaped operation; it forwards the whole
        ''' PartnerInfoReq to the channel, and the flat overloads below reach it by casting Me to
        ''' the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function PartnerKratkiInfo(ByVal request As LineWin.CloudRMServisi3.PartnerInfoReq) As LineWin.CloudRMServisi3.PartnerInfoResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PartnerKratkiInfo
            Return MyBase.Channel.PartnerKratkiInfo(request)
        End Function
        
        ''' <summary>
        ''' Blocking convenience form: builds a PartnerInfoReq from the four inputs, and returns the
        ''' response's Opis while the four Decimal amounts come back through the ByRef parameters.
        ''' </summary>
        Public Function PartnerKratkiInfo(ByVal FirmaID As String, ByVal Partner As String, ByVal Tip As Byte, ByVal Jezik As String, <System.Runtime.InteropServices.OutAttribute()> ByRef kDug As Decimal, <System.Runtime.InteropServices.OutAttribute()> ByRef kPot As Decimal, <System.Runtime.InteropServices.OutAttribute()> ByRef dDug As Decimal, <System.Runtime.InteropServices.OutAttribute()> ByRef dPot As Decimal) As String
            Dim inValue As LineWin.CloudRMServisi3.PartnerInfoReq = New LineWin.CloudRMServisi3.PartnerInfoReq()
            inValue.FirmaID = FirmaID
            inValue.Partner = Partner
            inValue.Tip = Tip
            inValue.Jezik = Jezik
            ' Calling through the interface routes to the contract implementation above rather
            ' than to this overload, which has a different signature.
            Dim retVal As LineWin.CloudRMServisi3.PartnerInfoResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).PartnerKratkiInfo(inValue)
            ' Out values are copied only after the call returns; if the call throws, the ByRef
            ' arguments keep whatever the caller passed in.
            kDug = retVal.kDug
            kPot = retVal.kPot
            dDug = retVal.dDug
            dPot = retVal.dPot
            Return retVal.Opis
        End Function
        
        ''' <summary>
        ''' Starts the message-shaped call on the channel; the IAsyncResult must later go to
        ''' EndPartnerKratkiInfo on this same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPartnerKratkiInfo(ByVal request As LineWin.CloudRMServisi3.PartnerInfoReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPartnerKratkiInfo
            Return MyBase.Channel.BeginPartnerKratkiInfo(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat-parameter Begin overload: packs the same four fields as the blocking form and
        ''' starts the call through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPartnerKratkiInfo(ByVal FirmaID As String, ByVal Partner As String, ByVal Tip As Byte, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.PartnerInfoReq = New LineWin.CloudRMServisi3.PartnerInfoReq()
            inValue.FirmaID = FirmaID
            inValue.Partner = Partner
            inValue.Tip = Tip
            inValue.Jezik = Jezik
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPartnerKratkiInfo(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by either BeginPartnerKratkiInfo overload and returns the raw
        ''' PartnerInfoResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPartnerKratkiInfo(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.PartnerInfoResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPartnerKratkiInfo
            Return MyBase.Channel.EndPartnerKratkiInfo(result)
        End Function
        
        ''' <summary>
        ''' Flat End overload: unwraps the response exactly as the blocking form does, Opis as the
        ''' return value and kDug, kPot, dDug and dPot as out values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPartnerKratkiInfo(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef kDug As Decimal, <System.Runtime.InteropServices.OutAttribute()> ByRef kPot As Decimal, <System.Runtime.InteropServices.OutAttribute()> ByRef dDug As Decimal, <System.Runtime.InteropServices.OutAttribute()> ByRef dPot As Decimal) As String
            Dim retVal As LineWin.CloudRMServisi3.PartnerInfoResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPartnerKratkiInfo(result)
            kDug = retVal.kDug
            kPot = retVal.kPot
            dDug = retVal.dDug
            dPot = retVal.dPot
            Return retVal.Opis
        End Function
        
        ''' <summary>
        ''' Begin delegate for the event-based path; slots 0 to 3 must match the order FirmaID,
        ''' Partner, Tip, Jezik used when packing in PartnerKratkiInfoAsync.
        ''' </summary>
        Private Function OnBeginPartnerKratkiInfo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Partner As String = CType(inValues(1),String)
            Dim Tip As Byte = CType(inValues(2),Byte)
            Dim Jezik As String = CType(inValues(3),String)
            Return Me.BeginPartnerKratkiInfo(FirmaID, Partner, Tip, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate: the four Decimal locals start at zero and are filled by
        ''' EndPartnerKratkiInfo before being boxed into the result array.
        ''' </summary>
        Private Function OnEndPartnerKratkiInfo(ByVal result As System.IAsyncResult) As Object()
            Dim kDug As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            Dim kPot As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            Dim dDug As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            Dim dPot As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            Dim retVal As String = Me.EndPartnerKratkiInfo(result, kDug, kPot, dDug, dPot)
            ' Result slots: kDug 0, kPot 1, dDug 2, dPot 3, and the Opis string last at index 4.
            Return New Object() {kDug, kPot, dDug, dPot, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PartnerKratkiInfoCompleted only when a handler is attached, passing the result
        ''' array, error, cancellation flag and userState through.
        ''' </summary>
        Private Sub OnPartnerKratkiInfoCompleted(ByVal state As Object)
            If (Not (Me.PartnerKratkiInfoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PartnerKratkiInfoCompleted(Me, New PartnerKratkiInfoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; forwards Nothing as the state object.
        ''' </summary>
        Public Overloads Sub PartnerKratkiInfoAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal Tip As Byte, ByVal Jezik As String)
            Me.PartnerKratkiInfoAsync(FirmaID, Partner, Tip, Jezik, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based PartnerKratkiInfo: caches the three delegates on first use, then lets
        ''' InvokeAsync run begin, end and completion in that order.
        ''' </summary>
        Public Overloads Sub PartnerKratkiInfoAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal Tip As Byte, ByVal Jezik As String, ByVal userState As Object)
            If (Me.onBeginPartnerKratkiInfoDelegate Is Nothing) Then
                Me.onBeginPartnerKratkiInfoDelegate = AddressOf Me.OnBeginPartnerKratkiInfo
            End If
            If (Me.onEndPartnerKratkiInfoDelegate Is Nothing) Then
                Me.onEndPartnerKratkiInfoDelegate = AddressOf Me.OnEndPartnerKratkiInfo
            End If
            If (Me.onPartnerKratkiInfoCompletedDelegate Is Nothing) Then
                Me.onPartnerKratkiInfoCompletedDelegate = AddressOf Me.OnPartnerKratkiInfoCompleted
            End If
            ' For example a call with ("F1", "P1", 2, "sr") packs {"F1", "P1", 2, "sr"}, and
            ' OnBeginPartnerKratkiInfo reads Tip back from index 2.
            Me.InvokeAsync(Me.onBeginPartnerKratkiInfoDelegate, New Object() {FirmaID, Partner, Tip, Jezik}, Me.onEndPartnerKratkiInfoDelegate, Me.onPartnerKratkiInfoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-shaped contract implementation; sends a Request9Params and receives a
        ''' ByteResponse carrying data, sMessage and isZip.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Report_RealizacijeRazno(ByVal request As LineWin.CloudRMServisi3.Request9Params) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Report_RealizacijeRazno
            Return MyBase.Channel.Report_RealizacijeRazno(request)
        End Function
        
        ''' <summary>
        ''' Blocking form: copies all thirteen inputs into a Request9Params field by field, so
        ''' adding a parameter means updating this mapping and the Begin overload alike.
        ''' </summary>
        Public Function Report_RealizacijeRazno(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi3.Request9Params = New LineWin.CloudRMServisi3.Request9Params()
            inValue.FirmaID = FirmaID
            inValue.DS = DS
            inValue.odDatuma = odDatuma
            inValue.doDatuma = doDatuma
            inValue.GroupPolja = GroupPolja
            inValue.KontrolnoPolje = KontrolnoPolje
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.BarKod = BarKod
            inValue.ProizvUvoznik = ProizvUvoznik
            inValue.ObrJedPrimalac = ObrJedPrimalac
            inValue.Jezik = Jezik
            inValue.VrstaJM = VrstaJM
            inValue.StronoPrij = StronoPrij
            ' Routed through the interface so the request goes out via the channel forwarder
            ' above.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Report_RealizacijeRazno(inValue)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            ' The bytes are returned exactly as received; nothing here inspects isZip or unpacks
            ' data, so the caller must act on the flag.
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Starts Report_RealizacijeRazno on the channel with a ready-built request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReport_RealizacijeRazno(ByVal request As LineWin.CloudRMServisi3.Request9Params, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginReport_RealizacijeRazno
            Return MyBase.Channel.BeginReport_RealizacijeRazno(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin overload with the same field mapping as the blocking form, plus callback and
        ''' asyncState passed straight through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReport_RealizacijeRazno(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.Request9Params = New LineWin.CloudRMServisi3.Request9Params()
            inValue.FirmaID = FirmaID
            inValue.DS = DS
            inValue.odDatuma = odDatuma
            inValue.doDatuma = doDatuma
            inValue.GroupPolja = GroupPolja
            inValue.KontrolnoPolje = KontrolnoPolje
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.BarKod = BarKod
            inValue.ProizvUvoznik = ProizvUvoznik
            inValue.ObrJedPrimalac = ObrJedPrimalac
            inValue.Jezik = Jezik
            inValue.VrstaJM = VrstaJM
            inValue.StronoPrij = StronoPrij
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginReport_RealizacijeRazno(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a pending Report_RealizacijeRazno and returns the whole ByteResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndReport_RealizacijeRazno(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndReport_RealizacijeRazno
            Return MyBase.Channel.EndReport_RealizacijeRazno(result)
        End Function
        
        ''' <summary>
        ''' Flat End overload: sMessage and isZip leave through ByRef parameters, the byte payload
        ''' through the return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndReport_RealizacijeRazno(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            Dim trxsResult As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndReport_RealizacijeRazno(result)
            sMessage = trxsResult.sMessage
            isZip = trxsResult.isZip
            Return trxsResult.data
        End Function
        
        ''' <summary>
        ''' Begin delegate for Report_RealizacijeRaznoAsync; the thirteen slots are read back by the
        ''' same index order used when the array was packed.
        ''' </summary>
        Private Function OnBeginReport_RealizacijeRazno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim odDatuma As Date = CType(inValues(2),Date)
            Dim doDatuma As Date = CType(inValues(3),Date)
            Dim GroupPolja As String = CType(inValues(4),String)
            Dim KontrolnoPolje As Short = CType(inValues(5),Short)
            Dim StatusKnjizeno As Byte = CType(inValues(6),Byte)
            Dim BarKod As Boolean = CType(inValues(7),Boolean)
            Dim ProizvUvoznik As Byte = CType(inValues(8),Byte)
            Dim ObrJedPrimalac As Byte = CType(inValues(9),Byte)
            Dim Jezik As String = CType(inValues(10),String)
            Dim VrstaJM As Short = CType(inValues(11),Short)
            Dim StronoPrij As Short = CType(inValues(12),Short)
            Return Me.BeginReport_RealizacijeRazno(FirmaID, DS, odDatuma, doDatuma, GroupPolja, KontrolnoPolje, StatusKnjizeno, BarKod, ProizvUvoznik, ObrJedPrimalac, Jezik, VrstaJM, StronoPrij, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate producing {sMessage, isZip, data}, the same slot layout as the
        ''' ProdajaPoKupcima report.
        ''' </summary>
        Private Function OnEndReport_RealizacijeRazno(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim retVal() As Byte = Me.EndReport_RealizacijeRazno(result, sMessage, isZip)
            Return New Object() {sMessage, isZip, retVal}
        End Function
        
        ''' <summary>
        ''' Converts the generic completion arguments into Report_RealizacijeRaznoCompletedEventArgs
        ''' and raises the event if anyone listens.
        ''' </summary>
        Private Sub OnReport_RealizacijeRaznoCompleted(ByVal state As Object)
            If (Not (Me.Report_RealizacijeRaznoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_RealizacijeRaznoCompleted(Me, New Report_RealizacijeRaznoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; forwards Nothing.
        ''' </summary>
        Public Overloads Sub Report_RealizacijeRaznoAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short)
            Me.Report_RealizacijeRaznoAsync(FirmaID, DS, odDatuma, doDatuma, GroupPolja, KontrolnoPolje, StatusKnjizeno, BarKod, ProizvUvoznik, ObrJedPrimalac, Jezik, VrstaJM, StronoPrij, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three-delegate lazy caching as the other Async methods, using this operation's own
        ''' fields.
        ''' </summary>
        Public Overloads Sub Report_RealizacijeRaznoAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short, ByVal userState As Object)
            If (Me.onBeginReport_RealizacijeRaznoDelegate Is Nothing) Then
                Me.onBeginReport_RealizacijeRaznoDelegate = AddressOf Me.OnBeginReport_RealizacijeRazno
            End If
            If (Me.onEndReport_RealizacijeRaznoDelegate Is Nothing) Then
                Me.onEndReport_RealizacijeRaznoDelegate = AddressOf Me.OnEndReport_RealizacijeRazno
            End If
            If (Me.onReport_RealizacijeRaznoCompletedDelegate Is Nothing) Then
                Me.onReport_RealizacijeRaznoCompletedDelegate = AddressOf Me.OnReport_RealizacijeRaznoCompleted
            End If
            ' Argument order must match OnBeginReport_RealizacijeRazno indexes 0 to 12.
            Me.InvokeAsync(Me.onBeginReport_RealizacijeRaznoDelegate, New Object() {FirmaID, DS, odDatuma, doDatuma, GroupPolja, KontrolnoPolje, StatusKnjizeno, BarKod, ProizvUvoznik, ObrJedPrimalac, Jezik, VrstaJM, StronoPrij}, Me.onEndReport_RealizacijeRaznoDelegate, Me.onReport_RealizacijeRaznoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-shaped contract implementation for Report_ArtiProizRazno; it takes the same
        ''' Request9Params shape as Report_RealizacijeRazno and returns a ByteResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Report_ArtiProizRazno(ByVal request As LineWin.CloudRMServisi3.Request9Params) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Report_ArtiProizRazno
            Return MyBase.Channel.Report_ArtiProizRazno(request)
        End Function
        
        ''' <summary>
        ''' Blocking flat form: fills a Request9Params from the thirteen inputs and splits the
        ''' ByteResponse into return bytes and the sMessage and isZip out values.
        ''' </summary>
        Public Function Report_ArtiProizRazno(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi3.Request9Params = New LineWin.CloudRMServisi3.Request9Params()
            inValue.FirmaID = FirmaID
            inValue.DS = DS
            inValue.odDatuma = odDatuma
            inValue.doDatuma = doDatuma
            inValue.GroupPolja = GroupPolja
            inValue.KontrolnoPolje = KontrolnoPolje
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.BarKod = BarKod
            inValue.ProizvUvoznik = ProizvUvoznik
            inValue.ObrJedPrimalac = ObrJedPrimalac
            inValue.Jezik = Jezik
            inValue.VrstaJM = VrstaJM
            inValue.StronoPrij = StronoPrij
            ' The out values are only assigned after this call succeeds; an exception leaves them
            ' as the caller supplied them.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Report_ArtiProizRazno(inValue)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Starts the channel call for a prebuilt Request9Params.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReport_ArtiProizRazno(ByVal request As LineWin.CloudRMServisi3.Request9Params, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginReport_ArtiProizRazno
            Return MyBase.Channel.BeginReport_ArtiProizRazno(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin overload mirroring the blocking field mapping; keep both mappings in step
        ''' when the request shape changes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReport_ArtiProizRazno(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.Request9Params = New LineWin.CloudRMServisi3.Request9Params()
            inValue.FirmaID = FirmaID
            inValue.DS = DS
            inValue.odDatuma = odDatuma
            inValue.doDatuma = doDatuma
            inValue.GroupPolja = GroupPolja
            inValue.KontrolnoPolje = KontrolnoPolje
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.BarKod = BarKod
            inValue.ProizvUvoznik = ProizvUvoznik
            inValue.ObrJedPrimalac = ObrJedPrimalac
            inValue.Jezik = Jezik
            inValue.VrstaJM = VrstaJM
            inValue.StronoPrij = StronoPrij
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginReport_ArtiProizRazno(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a pending Report_ArtiProizRazno and returns the raw ByteResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndReport_ArtiProizRazno(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndReport_ArtiProizRazno
            Return MyBase.Channel.EndReport_ArtiProizRazno(result)
        End Function
        
        ''' <summary>
        ''' Flat End overload returning data, with sMessage and isZip as out values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndReport_ArtiProizRazno(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            Dim trxsResult As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndReport_ArtiProizRazno(result)
            sMessage = trxsResult.sMessage
            isZip = trxsResult.isZip
            Return trxsResult.data
        End Function
        
        ''' <summary>
        ''' Begin delegate: casts the thirteen boxed arguments back by position, so the array packed
        ''' in Report_ArtiProizRaznoAsync must keep the same order.
        ''' </summary>
        Private Function OnBeginReport_ArtiProizRazno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim odDatuma As Date = CType(inValues(2),Date)
            Dim doDatuma As Date = CType(inValues(3),Date)
            Dim GroupPolja As String = CType(inValues(4),String)
            Dim KontrolnoPolje As Short = CType(inValues(5),Short)
            Dim StatusKnjizeno As Byte = CType(inValues(6),Byte)
            Dim BarKod As Boolean = CType(inValues(7),Boolean)
            Dim ProizvUvoznik As Byte = CType(inValues(8),Byte)
            Dim ObrJedPrimalac As Byte = CType(inValues(9),Byte)
            Dim Jezik As String = CType(inValues(10),String)
            Dim VrstaJM As Short = CType(inValues(11),Short)
            Dim StronoPrij As Short = CType(inValues(12),Short)
            Return Me.BeginReport_ArtiProizRazno(FirmaID, DS, odDatuma, doDatuma, GroupPolja, KontrolnoPolje, StatusKnjizeno, BarKod, ProizvUvoznik, ObrJedPrimalac, Jezik, VrstaJM, StronoPrij, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate: fills the defaulted locals through EndReport_ArtiProizRazno and returns
        ''' {sMessage, isZip, data}.
        ''' </summary>
        Private Function OnEndReport_ArtiProizRazno(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim retVal() As Byte = Me.EndReport_ArtiProizRazno(result, sMessage, isZip)
            Return New Object() {sMessage, isZip, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_ArtiProizRaznoCompleted with the result array, error, cancellation flag
        ''' and userState, skipping the work when no handler is attached.
        ''' </summary>
        Private Sub OnReport_ArtiProizRaznoCompleted(ByVal state As Object)
            If (Not (Me.Report_ArtiProizRaznoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_ArtiProizRaznoCompleted(Me, New Report_ArtiProizRaznoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; forwards Nothing.
        ''' </summary>
        Public Overloads Sub Report_ArtiProizRaznoAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short)
            Me.Report_ArtiProizRaznoAsync(FirmaID, DS, odDatuma, doDatuma, GroupPolja, KontrolnoPolje, StatusKnjizeno, BarKod, ProizvUvoznik, ObrJedPrimalac, Jezik, VrstaJM, StronoPrij, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point: the delegates are created once per client instance, then
        ''' InvokeAsync drives begin, end and completion.
        ''' </summary>
        Public Overloads Sub Report_ArtiProizRaznoAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short, ByVal userState As Object)
            If (Me.onBeginReport_ArtiProizRaznoDelegate Is Nothing) Then
                Me.onBeginReport_ArtiProizRaznoDelegate = AddressOf Me.OnBeginReport_ArtiProizRazno
            End If
            If (Me.onEndReport_ArtiProizRaznoDelegate Is Nothing) Then
                Me.onEndReport_ArtiProizRaznoDelegate = AddressOf Me.OnEndReport_ArtiProizRazno
            End If
            If (Me.onReport_ArtiProizRaznoCompletedDelegate Is Nothing) Then
                Me.onReport_ArtiProizRaznoCompletedDelegate = AddressOf Me.OnReport_ArtiProizRaznoCompleted
            End If
            Me.InvokeAsync(Me.onBeginReport_ArtiProizRaznoDelegate, New Object() {FirmaID, DS, odDatuma, doDatuma, GroupPolja, KontrolnoPolje, StatusKnjizeno, BarKod, ProizvUvoznik, ObrJedPrimalac, Jezik, VrstaJM, StronoPrij}, Me.onEndReport_ArtiProizRaznoDelegate, Me.onReport_ArtiProizRaznoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-shaped contract implementation for Report_StareZalihe; it uses Request8Params,
        ''' whose fields differ from Request9Params: a single NaDan date and BrojDana instead of a
        ''' date range.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Report_StareZalihe(ByVal request As LineWin.CloudRMServisi3.Request8Params) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Report_StareZalihe
            Return MyBase.Channel.Report_StareZalihe(request)
        End Function
        
        ''' <summary>
        ''' Blocking form: maps the ten inputs (FirmaID, DS, NaDan, BrojDana, GroupPolja,
        ''' KontrolnoPolje, StatusKnjizeno, Jezik, Vrsta, VrstaJM) into a Request8Params and unpacks
        ''' the ByteResponse like the other reports.
        ''' </summary>
        Public Function Report_StareZalihe(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal NaDan As Date, ByVal BrojDana As Integer, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal Jezik As String, ByVal Vrsta As Byte, ByVal VrstaJM As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi3.Request8Params = New LineWin.CloudRMServisi3.Request8Params()
            inValue.FirmaID = FirmaID
            inValue.DS = DS
            inValue.NaDan = NaDan
            inValue.BrojDana = BrojDana
            inValue.GroupPolja = GroupPolja
            inValue.KontrolnoPolje = KontrolnoPolje
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.Jezik = Jezik
            inValue.Vrsta = Vrsta
            inValue.VrstaJM = VrstaJM
            ' Routed through the interface so the call reaches MyBase.Channel via the
            ' message-shaped implementation.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Report_StareZalihe(inValue)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            ' The payload is returned unchanged; isZip reaches the caller only as an out value.
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Starts Report_StareZalihe on the channel with a prebuilt Request8Params.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReport_StareZalihe(ByVal request As LineWin.CloudRMServisi3.Request8Params, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginReport_StareZalihe
            Return MyBase.Channel.BeginReport_StareZalihe(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin overload with the same ten-field mapping as the blocking form; callback and
        ''' asyncState pass through untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReport_StareZalihe(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal NaDan As Date, ByVal BrojDana As Integer, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal Jezik As String, ByVal Vrsta As Byte, ByVal VrstaJM As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.Request8Params = New LineWin.CloudRMServisi3.Request8Params()
            inValue.FirmaID = FirmaID
            inValue.DS = DS
            inValue.NaDan = NaDan
            inValue.BrojDana = BrojDana
            inValue.GroupPolja = GroupPolja
            inValue.KontrolnoPolje = KontrolnoPolje
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.Jezik = Jezik
            inValue.Vrsta = Vrsta
            inValue.VrstaJM = VrstaJM
            ' The returned IAsyncResult identifies this pending call and is what the matching end
            ' step must receive.
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginReport_StareZalihe(inValue, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
