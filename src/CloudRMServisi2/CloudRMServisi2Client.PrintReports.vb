' Client-side proxy for a remote service contract, where each operation can be called in three
' ways: a blocking call, a Begin/End pair, or an event-based Async method followed by a Completed
' event. The interface-implementing methods hand their arguments straight to the channel. Some
' convenience overloads pack loose arguments into a request object such as ServisReqNP, and unpack
' response objects (ResponseDT, RobnoResponseByte) into a return value plus ByRef outputs. The
' event-based path runs from the Async method through InvokeAsync to OnBegin, then Begin, then
' OnEnd and End, and finally to OnCompleted, which raises the event. The argument and result
' arrays passed between these steps are matched only by position.
Option Strict On
Option Explicit On


Namespace CloudRMServisi2
    
    Partial Public Class CloudRMServisi2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2)
        Implements LineWin.CloudRMServisi2.ICloudRMServisi2
        
        ''' <summary>
        ''' Finishes an asynchronous availability-check call by handing the IAsyncResult back to the
        ''' channel. The result passed in must be the one returned by the matching Begin call on
        ''' this same client, because the channel uses it to locate the pending reply. This method
        ''' returns the ResponseDT unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPredracuni_KontrolaRaspolozivostiArtikala(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi2.ResponseDT Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndPredracuni_KontrolaRaspolozivostiArtikala
            Return MyBase.Channel.EndPredracuni_KontrolaRaspolozivostiArtikala(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the ResponseDT so callers get the table directly and the Odgovor text through
        ''' the ByRef argument. If the channel's End throws, for example on a fault or a
        ''' communication error, the exception propagates and Odgovor is not assigned here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPredracuni_KontrolaRaspolozivostiArtikala(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As System.Data.DataTable
            ' Calling through the interface reaches the contract method that forwards to the
            ' channel, rather than resolving to an overload of the same name by argument count.
            Dim retVal As LineWin.CloudRMServisi2.ResponseDT = CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).EndPredracuni_KontrolaRaspolozivostiArtikala(result)
            Odgovor = retVal.Odgovor
            Return retVal.DT
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync starts the call, and unpacks the argument array built by the Async
        ''' method in the order FirmaID, ID_ili_Skladiste, NaDan, SkladID (indices 0 to 3). If the
        ''' two sides disagree on positions, a value is either rejected by the conversion or
        ''' silently sent as the wrong argument.
        ''' </summary>
        Private Function OnBeginPredracuni_KontrolaRaspolozivostiArtikala(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID_ili_Skladiste As Integer = CType(inValues(1),Integer)
            Dim NaDan As Date = CType(inValues(2),Date)
            Dim SkladID As Integer = CType(inValues(3),Integer)
            Return Me.BeginPredracuni_KontrolaRaspolozivostiArtikala(FirmaID, ID_ili_Skladiste, NaDan, SkladID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs when the channel reports completion. Odgovor starts at the type default (Nothing
        ''' for String) so it is definitely assigned before being passed ByRef. The result array
        ''' puts the ByRef output first and the DataTable second, so Results(0) is Odgovor and
        ''' Results(1) is the table.
        ''' </summary>
        Private Function OnEndPredracuni_KontrolaRaspolozivostiArtikala(ByVal result As System.IAsyncResult) As Object()
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPredracuni_KontrolaRaspolozivostiArtikala(result, Odgovor)
            Return New Object() {Odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync after OnEnd. It tests the event's hidden backing field, so when no
        ''' handler is attached no event-args object is built at all. The state is the base class's
        ''' InvokeAsyncCompletedEventArgs. On failure its Error is set and its Results carries no
        ''' values, so handlers must check Error before reading results.
        ''' </summary>
        Private Sub OnPredracuni_KontrolaRaspolozivostiArtikalaCompleted(ByVal state As Object)
            If (Not (Me.Predracuni_KontrolaRaspolozivostiArtikalaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Predracuni_KontrolaRaspolozivostiArtikalaCompleted(Me, New Predracuni_KontrolaRaspolozivostiArtikalaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Predracuni_KontrolaRaspolozivostiArtikalaAsync(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal NaDan As Date, ByVal SkladID As Integer)
            ' With no user state, Nothing is passed, so handlers cannot use UserState to tell
            ' overlapping calls of this operation apart.
            Me.Predracuni_KontrolaRaspolozivostiArtikalaAsync(FirmaID, ID_ili_Skladiste, NaDan, SkladID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Predracuni_KontrolaRaspolozivostiArtikalaAsync(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal NaDan As Date, ByVal SkladID As Integer, ByVal userState As Object)
            ' The three delegates are created on the first async call and kept in instance fields,
            ' so later calls reuse them. Each one always points at the same private method, so
            ' assigning it again would make no difference.
            If (Me.onBeginPredracuni_KontrolaRaspolozivostiArtikalaDelegate Is Nothing) Then
                Me.onBeginPredracuni_KontrolaRaspolozivostiArtikalaDelegate = AddressOf Me.OnBeginPredracuni_KontrolaRaspolozivostiArtikala
            End If
            If (Me.onEndPredracuni_KontrolaRaspolozivostiArtikalaDelegate Is Nothing) Then
                Me.onEndPredracuni_KontrolaRaspolozivostiArtikalaDelegate = AddressOf Me.OnEndPredracuni_KontrolaRaspolozivostiArtikala
            End If
            If (Me.onPredracuni_KontrolaRaspolozivostiArtikalaCompletedDelegate Is Nothing) Then
                Me.onPredracuni_KontrolaRaspolozivostiArtikalaCompletedDelegate = AddressOf Me.OnPredracuni_KontrolaRaspolozivostiArtikalaCompleted
            End If
            ' InvokeAsync calls the begin delegate with this array and, on completion, calls the
            ' end delegate. It then posts the completed delegate through the operation it captured
            ' at this call, so the event is raised on the caller's synchronization context, such
            ' as a UI thread. The array order here defines the indices that OnBegin reads.
            Me.InvokeAsync(Me.onBeginPredracuni_KontrolaRaspolozivostiArtikalaDelegate, New Object() {FirmaID, ID_ili_Skladiste, NaDan, SkladID}, Me.onEndPredracuni_KontrolaRaspolozivostiArtikalaDelegate, Me.onPredracuni_KontrolaRaspolozivostiArtikalaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-level contract method: it sends the whole ServisReqNP and returns the
        ''' RobnoResponseByte as received. The Advanced attribute hides it from IntelliSense by
        ''' default, in favour of the flattened overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FaktureNaciniPlacanja_Pivotkontrola(ByVal request As LineWin.CloudRMServisi2.ServisReqNP) As LineWin.CloudRMServisi2.RobnoResponseByte Implements LineWin.CloudRMServisi2.ICloudRMServisi2.FaktureNaciniPlacanja_Pivotkontrola
            Return MyBase.Channel.FaktureNaciniPlacanja_Pivotkontrola(request)
        End Function
        
        ''' <summary>
        ''' Flattened blocking form. It builds a fresh ServisReqNP from the seven arguments, calls
        ''' the contract method, and splits the response into the IsZip flag, the Odgovor text and
        ''' the Bajtovi array returned. The IsZip value is passed through from the response exactly
        ''' as the service set it.
        ''' </summary>
        Public Function FaktureNaciniPlacanja_Pivotkontrola(ByVal FirmaID As String, ByVal PoSmjeni As Boolean, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal Skladiste As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi2.ServisReqNP = New LineWin.CloudRMServisi2.ServisReqNP()
            inValue.FirmaID = FirmaID
            inValue.PoSmjeni = PoSmjeni
            inValue.OdDatuma = OdDatuma
            inValue.DoDatuma = DoDatuma
            inValue.OdSmjene = OdSmjene
            inValue.DoSmjene = DoSmjene
            inValue.Skladiste = Skladiste
            ' The interface cast is needed because two overloads share this name. Going through
            ' the interface reaches the message-based one, which forwards to the channel.
            Dim retVal As LineWin.CloudRMServisi2.RobnoResponseByte = CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).FaktureNaciniPlacanja_Pivotkontrola(inValue)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Starts the message-level call without blocking. The IAsyncResult returned here must
        ''' later be given to EndFaktureNaciniPlacanja_Pivotkontrola on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureNaciniPlacanja_Pivotkontrola(ByVal request As LineWin.CloudRMServisi2.ServisReqNP, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginFaktureNaciniPlacanja_Pivotkontrola
            Return MyBase.Channel.BeginFaktureNaciniPlacanja_Pivotkontrola(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same ServisReqNP as the blocking overload, field for field. Any field added
        ''' to the request has to be set here as well as in the blocking form, or asynchronous
        ''' callers will send it unset.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureNaciniPlacanja_Pivotkontrola(ByVal FirmaID As String, ByVal PoSmjeni As Boolean, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal Skladiste As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi2.ServisReqNP = New LineWin.CloudRMServisi2.ServisReqNP()
            inValue.FirmaID = FirmaID
            inValue.PoSmjeni = PoSmjeni
            inValue.OdDatuma = OdDatuma
            inValue.DoDatuma = DoDatuma
            inValue.OdSmjene = OdSmjene
            inValue.DoSmjene = DoSmjene
            inValue.Skladiste = Skladiste
            Return CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).BeginFaktureNaciniPlacanja_Pivotkontrola(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the message-level call and returns the raw RobnoResponseByte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureNaciniPlacanja_Pivotkontrola(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi2.RobnoResponseByte Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndFaktureNaciniPlacanja_Pivotkontrola
            Return MyBase.Channel.EndFaktureNaciniPlacanja_Pivotkontrola(result)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the flattened blocking form. It splits the response the same
        ''' way, into IsZip, Odgovor and the returned bytes. Exceptions from the channel's End
        ''' propagate before any ByRef output is assigned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureNaciniPlacanja_Pivotkontrola(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()
            Dim retVal As LineWin.CloudRMServisi2.RobnoResponseByte = CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).EndFaktureNaciniPlacanja_Pivotkontrola(result)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Index map for the array built by FaktureNaciniPlacanja_PivotkontrolaAsync: 0 FirmaID, 1
        ''' PoSmjeni, 2 OdDatuma, 3 DoDatuma, 4 OdSmjene, 5 DoSmjene, 6 Skladiste. For example, a
        ''' call with shifts 1 to 3 arrives as inValues(4)=1 and inValues(5)=3.
        ''' </summary>
        Private Function OnBeginFaktureNaciniPlacanja_Pivotkontrola(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim PoSmjeni As Boolean = CType(inValues(1),Boolean)
            Dim OdDatuma As Date = CType(inValues(2),Date)
            Dim DoDatuma As Date = CType(inValues(3),Date)
            Dim OdSmjene As Integer = CType(inValues(4),Integer)
            Dim DoSmjene As Integer = CType(inValues(5),Integer)
            Dim Skladiste As Integer = CType(inValues(6),Integer)
            Return Me.BeginFaktureNaciniPlacanja_Pivotkontrola(FirmaID, PoSmjeni, OdDatuma, DoDatuma, OdSmjene, DoSmjene, Skladiste, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both outputs start at their type defaults (False and Nothing) before the End call fills
        ''' them. The array order is IsZip at 0, Odgovor at 1 and the byte array at 2.
        ''' </summary>
        Private Function OnEndFaktureNaciniPlacanja_Pivotkontrola(ByVal result As System.IAsyncResult) As Object()
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndFaktureNaciniPlacanja_Pivotkontrola(result, IsZip, Odgovor)
            Return New Object() {IsZip, Odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as the other completion callbacks. Args are built only when a handler is
        ''' attached, and Results is meaningful only when Error is Nothing.
        ''' </summary>
        Private Sub OnFaktureNaciniPlacanja_PivotkontrolaCompleted(ByVal state As Object)
            If (Not (Me.FaktureNaciniPlacanja_PivotkontrolaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureNaciniPlacanja_PivotkontrolaCompleted(Me, New FaktureNaciniPlacanja_PivotkontrolaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FaktureNaciniPlacanja_PivotkontrolaAsync(ByVal FirmaID As String, ByVal PoSmjeni As Boolean, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal Skladiste As Integer)
            ' Forwards with a Nothing user state, so completions of concurrent calls cannot be
            ' distinguished by UserState.
            Me.FaktureNaciniPlacanja_PivotkontrolaAsync(FirmaID, PoSmjeni, OdDatuma, DoDatuma, OdSmjene, DoSmjene, Skladiste, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FaktureNaciniPlacanja_PivotkontrolaAsync(ByVal FirmaID As String, ByVal PoSmjeni As Boolean, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal Skladiste As Integer, ByVal userState As Object)
            ' Delegates are created once per client instance and reused by every later call of
            ' this operation.
            If (Me.onBeginFaktureNaciniPlacanja_PivotkontrolaDelegate Is Nothing) Then
                Me.onBeginFaktureNaciniPlacanja_PivotkontrolaDelegate = AddressOf Me.OnBeginFaktureNaciniPlacanja_Pivotkontrola
            End If
            If (Me.onEndFaktureNaciniPlacanja_PivotkontrolaDelegate Is Nothing) Then
                Me.onEndFaktureNaciniPlacanja_PivotkontrolaDelegate = AddressOf Me.OnEndFaktureNaciniPlacanja_Pivotkontrola
            End If
            If (Me.onFaktureNaciniPlacanja_PivotkontrolaCompletedDelegate Is Nothing) Then
                Me.onFaktureNaciniPlacanja_PivotkontrolaCompletedDelegate = AddressOf Me.OnFaktureNaciniPlacanja_PivotkontrolaCompleted
            End If
            ' Packs the seven arguments in the exact order
            ' OnBeginFaktureNaciniPlacanja_Pivotkontrola unpacks them, then hands the three cached
            ' delegates and the user state to InvokeAsync.
            Me.InvokeAsync(Me.onBeginFaktureNaciniPlacanja_PivotkontrolaDelegate, New Object() {FirmaID, PoSmjeni, OdDatuma, DoDatuma, OdSmjene, DoSmjene, Skladiste}, Me.onEndFaktureNaciniPlacanja_PivotkontrolaDelegate, Me.onFaktureNaciniPlacanja_PivotkontrolaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends five plain arguments, with no request wrapper, and returns the
        ''' service's DataSet directly. Skladista is passed as a single String and sent unchanged.
        ''' </summary>
        Public Function IKULObrazac_Report(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal Skladista As String) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.IKULObrazac_Report
            Return MyBase.Channel.IKULObrazac_Report(FirmaID, ZaSifru, OdDatuma, DoDatuma, Skladista)
        End Function
        
        ''' <summary>
        ''' Starts the same call without blocking. The arguments are forwarded unchanged to the
        ''' channel together with the callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginIKULObrazac_Report(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal Skladista As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginIKULObrazac_Report
            Return MyBase.Channel.BeginIKULObrazac_Report(FirmaID, ZaSifru, OdDatuma, DoDatuma, Skladista, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call. The IAsyncResult must be the one returned by BeginIKULObrazac_Report
        ''' on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndIKULObrazac_Report(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndIKULObrazac_Report
            Return MyBase.Channel.EndIKULObrazac_Report(result)
        End Function
        
        ''' <summary>
        ''' Index map: 0 FirmaID, 1 ZaSifru, 2 OdDatuma, 3 DoDatuma, 4 Skladista. This must match
        ''' the array built in IKULObrazac_ReportAsync.
        ''' </summary>
        Private Function OnBeginIKULObrazac_Report(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZaSifru As String = CType(inValues(1),String)
            Dim OdDatuma As Date = CType(inValues(2),Date)
            Dim DoDatuma As Date = CType(inValues(3),Date)
            Dim Skladista As String = CType(inValues(4),String)
            Return Me.BeginIKULObrazac_Report(FirmaID, ZaSifru, OdDatuma, DoDatuma, Skladista, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has no ByRef outputs, so the result array holds only the DataSet, at
        ''' index 0.
        ''' </summary>
        Private Function OnEndIKULObrazac_Report(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndIKULObrazac_Report(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises IKULObrazac_ReportCompleted only when a handler is attached. On failure the Error
        ''' property is set and there is no DataSet to read.
        ''' </summary>
        Private Sub OnIKULObrazac_ReportCompleted(ByVal state As Object)
            If (Not (Me.IKULObrazac_ReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent IKULObrazac_ReportCompleted(Me, New IKULObrazac_ReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IKULObrazac_ReportAsync(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal Skladista As String)
            ' Forwards with a Nothing user state.
            Me.IKULObrazac_ReportAsync(FirmaID, ZaSifru, OdDatuma, DoDatuma, Skladista, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IKULObrazac_ReportAsync(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal Skladista As String, ByVal userState As Object)
            ' Lazily creates and caches the three delegates used by InvokeAsync for this
            ' operation.
            If (Me.onBeginIKULObrazac_ReportDelegate Is Nothing) Then
                Me.onBeginIKULObrazac_ReportDelegate = AddressOf Me.OnBeginIKULObrazac_Report
            End If
            If (Me.onEndIKULObrazac_ReportDelegate Is Nothing) Then
                Me.onEndIKULObrazac_ReportDelegate = AddressOf Me.OnEndIKULObrazac_Report
            End If
            If (Me.onIKULObrazac_ReportCompletedDelegate Is Nothing) Then
                Me.onIKULObrazac_ReportCompletedDelegate = AddressOf Me.OnIKULObrazac_ReportCompleted
            End If
            ' Packs the five arguments in the order OnBeginIKULObrazac_Report expects and starts
            ' the asynchronous invocation.
            Me.InvokeAsync(Me.onBeginIKULObrazac_ReportDelegate, New Object() {FirmaID, ZaSifru, OdDatuma, DoDatuma, Skladista}, Me.onEndIKULObrazac_ReportDelegate, Me.onIKULObrazac_ReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef, so a service operation treats it as both input and output. The
        ''' caller's value is sent, and after the call the variable holds what the service returned.
        ''' DSSource is sent with the request.
        ''' </summary>
        Public Function PrintReports_LabeleAkcijske(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.PrintReports_LabeleAkcijske
            Return MyBase.Channel.PrintReports_LabeleAkcijske(FirmaID, DSSource, Sklad, sMessage)
        End Function
        
        ''' <summary>
        ''' In the Begin form, sMessage only carries the outgoing value. The updated text is
        ''' delivered later through the ByRef sMessage of EndPrintReports_LabeleAkcijske, not
        ''' through this argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintReports_LabeleAkcijske(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginPrintReports_LabeleAkcijske
            Return MyBase.Channel.BeginPrintReports_LabeleAkcijske(FirmaID, DSSource, Sklad, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef sMessage comes before the IAsyncResult in this signature, so callers pass the
        ''' output variable first. After the call it holds the service's returned message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintReports_LabeleAkcijske(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndPrintReports_LabeleAkcijske
            Return MyBase.Channel.EndPrintReports_LabeleAkcijske(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index map: 0 FirmaID, 1 DSSource, 2 Sklad, 3 sMessage. The local sMessage supplies only
        ''' the outgoing value; the returned text is collected in OnEnd.
        ''' </summary>
        Private Function OnBeginPrintReports_LabeleAkcijske(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DSSource As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim Sklad As Short = CType(inValues(2),Short)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPrintReports_LabeleAkcijske(FirmaID, DSSource, Sklad, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is filled by End. The array places sMessage at 0 and the
        ''' DataSet at 1.
        ''' </summary>
        Private Function OnEndPrintReports_LabeleAkcijske(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPrintReports_LabeleAkcijske(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Builds typed args from the base completion args only when a handler is attached. Results
        ''' is meaningful only when Error is Nothing.
        ''' </summary>
        Private Sub OnPrintReports_LabeleAkcijskeCompleted(ByVal state As Object)
            If (Not (Me.PrintReports_LabeleAkcijskeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintReports_LabeleAkcijskeCompleted(Me, New PrintReports_LabeleAkcijskeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrintReports_LabeleAkcijskeAsync(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal sMessage As String)
            ' Forwards with a Nothing user state. Here sMessage is ByVal because the async pattern
            ' returns the updated message through the Completed event, not through this argument.
            Me.PrintReports_LabeleAkcijskeAsync(FirmaID, DSSource, Sklad, sMessage, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrintReports_LabeleAkcijskeAsync(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal sMessage As String, ByVal userState As Object)
            ' Caches the three delegates on first use so repeated calls reuse them.
            If (Me.onBeginPrintReports_LabeleAkcijskeDelegate Is Nothing) Then
                Me.onBeginPrintReports_LabeleAkcijskeDelegate = AddressOf Me.OnBeginPrintReports_LabeleAkcijske
            End If
            If (Me.onEndPrintReports_LabeleAkcijskeDelegate Is Nothing) Then
                Me.onEndPrintReports_LabeleAkcijskeDelegate = AddressOf Me.OnEndPrintReports_LabeleAkcijske
            End If
            If (Me.onPrintReports_LabeleAkcijskeCompletedDelegate Is Nothing) Then
                Me.onPrintReports_LabeleAkcijskeCompletedDelegate = AddressOf Me.OnPrintReports_LabeleAkcijskeCompleted
            End If
            ' Packs four arguments in the order OnBeginPrintReports_LabeleAkcijske reads them. A
            ' boxed Short goes in at index 2 and is converted back to Short there.
            Me.InvokeAsync(Me.onBeginPrintReports_LabeleAkcijskeDelegate, New Object() {FirmaID, DSSource, Sklad, sMessage}, Me.onEndPrintReports_LabeleAkcijskeDelegate, Me.onPrintReports_LabeleAkcijskeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call sending FirmaID and ZagID. It returns a DataSet, and the service's message
        ''' comes back in the ByRef sMessage, which also sends the caller's current value.
        ''' </summary>
        Public Function PrintFaktura_NalogBlagajni(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.PrintFaktura_NalogBlagajni
            Return MyBase.Channel.PrintFaktura_NalogBlagajni(FirmaID, ZagID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The returned message is not available here; it comes
        ''' from the End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintFaktura_NalogBlagajni(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginPrintFaktura_NalogBlagajni
            Return MyBase.Channel.BeginPrintFaktura_NalogBlagajni(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As in the other End methods with a message, the ByRef sMessage precedes the IAsyncResult
        ''' and receives the service's returned text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintFaktura_NalogBlagajni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndPrintFaktura_NalogBlagajni
            Return MyBase.Channel.EndPrintFaktura_NalogBlagajni(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index map: 0 FirmaID, 1 ZagID, 2 sMessage. It must agree with the array in
        ''' PrintFaktura_NalogBlagajniAsync.
        ''' </summary>
        Private Function OnBeginPrintFaktura_NalogBlagajni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPrintFaktura_NalogBlagajni(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result array holds sMessage at 0 and the DataSet at 1, the same layout as the other
        ''' operations that return a message and a DataSet.
        ''' </summary>
        Private Function OnEndPrintFaktura_NalogBlagajni(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPrintFaktura_NalogBlagajni(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrintFaktura_NalogBlagajniCompleted only when a handler is attached, wrapping the
        ''' results, error, cancel flag and user state.
        ''' </summary>
        Private Sub OnPrintFaktura_NalogBlagajniCompleted(ByVal state As Object)
            If (Not (Me.PrintFaktura_NalogBlagajniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintFaktura_NalogBlagajniCompleted(Me, New PrintFaktura_NalogBlagajniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrintFaktura_NalogBlagajniAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String)
            ' Forwards with a Nothing user state.
            Me.PrintFaktura_NalogBlagajniAsync(FirmaID, ZagID, sMessage, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PrintFaktura_NalogBlagajniAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String, ByVal userState As Object)
            ' Lazily creates the three delegates for this operation; each later call reuses them.
            If (Me.onBeginPrintFaktura_NalogBlagajniDelegate Is Nothing) Then
                Me.onBeginPrintFaktura_NalogBlagajniDelegate = AddressOf Me.OnBeginPrintFaktura_NalogBlagajni
            End If
            If (Me.onEndPrintFaktura_NalogBlagajniDelegate Is Nothing) Then
                Me.onEndPrintFaktura_NalogBlagajniDelegate = AddressOf Me.OnEndPrintFaktura_NalogBlagajni
            End If
            If (Me.onPrintFaktura_NalogBlagajniCompletedDelegate Is Nothing) Then
                Me.onPrintFaktura_NalogBlagajniCompletedDelegate = AddressOf Me.OnPrintFaktura_NalogBlagajniCompleted
            End If
            ' Packs the three arguments in OnBegin order and starts the asynchronous invocation.
            Me.InvokeAsync(Me.onBeginPrintFaktura_NalogBlagajniDelegate, New Object() {FirmaID, ZagID, sMessage}, Me.onEndPrintFaktura_NalogBlagajniDelegate, Me.onPrintFaktura_NalogBlagajniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends a DataSet plus a header id and four Short values, and returns
        ''' the service's String reply unchanged. Nothing is checked locally, so an empty or Nothing
        ''' DataSet reaches the service as given.
        ''' </summary>
        Public Function Kalkulacije_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Kalkulacije_ImportDS_Excel_Simple
            Return MyBase.Channel.Kalkulacije_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ)
        End Function
        
        ''' <summary>
        ''' Starts the import without blocking. The seven arguments are forwarded unchanged to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacije_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginKalkulacije_ImportDS_Excel_Simple
            Return MyBase.Channel.BeginKalkulacije_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the import and returns the service's String reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacije_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndKalkulacije_ImportDS_Excel_Simple
            Return MyBase.Channel.EndKalkulacije_ImportDS_Excel_Simple(result)
        End Function
        
        ''' <summary>
        ''' Index map: 0 FirmaID, 1 uZagID, 2 DS, 3 SkladID, 4 VS, 5 myGNC, 6 myGZ. Indices 3 to 6
        ''' are boxed Shorts, so swapping two of them would not fail the conversion and would send
        ''' the wrong values.
        ''' </summary>
        Private Function OnBeginKalkulacije_ImportDS_Excel_Simple(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim uZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            Return Me.BeginKalkulacije_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' There are no ByRef outputs, so the String reply sits alone at index 0.
        ''' </summary>
        Private Function OnEndKalkulacije_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKalkulacije_ImportDS_Excel_Simple(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Kalkulacije_ImportDS_Excel_SimpleCompleted only when a handler is attached. On
        ''' failure Error is set and there is no reply to read.
        ''' </summary>
        Private Sub OnKalkulacije_ImportDS_Excel_SimpleCompleted(ByVal state As Object)
            If (Not (Me.Kalkulacije_ImportDS_Excel_SimpleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kalkulacije_ImportDS_Excel_SimpleCompleted(Me, New Kalkulacije_ImportDS_Excel_SimpleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Kalkulacije_ImportDS_Excel_SimpleAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short)
            ' Forwards with a Nothing user state.
            Me.Kalkulacije_ImportDS_Excel_SimpleAsync(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Kalkulacije_ImportDS_Excel_SimpleAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal userState As Object)
            ' Caches the three delegates on the first asynchronous import call.
            If (Me.onBeginKalkulacije_ImportDS_Excel_SimpleDelegate Is Nothing) Then
                Me.onBeginKalkulacije_ImportDS_Excel_SimpleDelegate = AddressOf Me.OnBeginKalkulacije_ImportDS_Excel_Simple
            End If
            If (Me.onEndKalkulacije_ImportDS_Excel_SimpleDelegate Is Nothing) Then
                Me.onEndKalkulacije_ImportDS_Excel_SimpleDelegate = AddressOf Me.OnEndKalkulacije_ImportDS_Excel_Simple
            End If
            If (Me.onKalkulacije_ImportDS_Excel_SimpleCompletedDelegate Is Nothing) Then
                Me.onKalkulacije_ImportDS_Excel_SimpleCompletedDelegate = AddressOf Me.OnKalkulacije_ImportDS_Excel_SimpleCompleted
            End If
            ' Packs the seven arguments in exactly the order
            ' OnBeginKalkulacije_ImportDS_Excel_Simple reads them, then starts the invocation.
            Me.InvokeAsync(Me.onBeginKalkulacije_ImportDS_Excel_SimpleDelegate, New Object() {FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ}, Me.onEndKalkulacije_ImportDS_Excel_SimpleDelegate, Me.onKalkulacije_ImportDS_Excel_SimpleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same parameter list and String result as the Kalkulacije import, but it forwards to a
        ''' different contract operation. Because the signatures match, calling the wrong one
        ''' compiles and sends the data to the other operation.
        ''' </summary>
        Public Function Fakture_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Fakture_ImportDS_Excel_Simple
            Return MyBase.Channel.Fakture_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ)
        End Function
        
    End Class
    
End Namespace
