' Wraps a WCF channel for the ICloudGK service so each remote operation can be called three ways:
' as a blocking call, as a Begin/End pair, or as an event-based Async method. The event-based path
' packs the arguments into an Object array and hands it, with three cached delegates, to
' ClientBase.InvokeAsync. InvokeAsync calls an OnBegin method, which unpacks the array and starts
' the Begin call. It then calls an OnEnd method, which finishes the call and packs the results
' into a new array, and finally an OnCompleted method, which raises the matching Completed event.
' The delegate fields are created on first use and kept for the life of the client. What holds
' each operation together is that the positions in the Async method's array match the indices read
' by its OnBegin method.
Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Event-based save entry that takes a caller token and follows the same pattern as the
        ''' other Async methods: FirmaID goes into slot 0 of the argument array and xDS into slot 1.
        ''' </summary>
        Public Overloads Sub GK_GodisnjiObrasci_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal userState As Object)
            ' Each of the three delegate fields is filled only while it is still Nothing, so the
            ' AddressOf delegate is built once and every later call on this client instance reuses
            ' it.
            If (Me.onBeginGK_GodisnjiObrasci_SnimiDelegate Is Nothing) Then
                Me.onBeginGK_GodisnjiObrasci_SnimiDelegate = AddressOf Me.OnBeginGK_GodisnjiObrasci_Snimi
            End If
            If (Me.onEndGK_GodisnjiObrasci_SnimiDelegate Is Nothing) Then
                Me.onEndGK_GodisnjiObrasci_SnimiDelegate = AddressOf Me.OnEndGK_GodisnjiObrasci_Snimi
            End If
            If (Me.onGK_GodisnjiObrasci_SnimiCompletedDelegate Is Nothing) Then
                Me.onGK_GodisnjiObrasci_SnimiCompletedDelegate = AddressOf Me.OnGK_GodisnjiObrasci_SnimiCompleted
            End If
            ' InvokeAsync returns at once, and the work continues through the begin and end
            ' delegates. The completion delegate is posted through an AsyncOperation created for
            ' userState, so the Completed event is raised on the synchronization context that was
            ' current here, such as a UI thread.
            Me.InvokeAsync(Me.onBeginGK_GodisnjiObrasci_SnimiDelegate, New Object() {FirmaID, xDS}, Me.onEndGK_GodisnjiObrasci_SnimiDelegate, Me.onGK_GodisnjiObrasci_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that passes the four arguments to the channel unchanged and returns the
        ''' service's DataSet; faults and communication errors come back as exceptions from this
        ''' call.
        ''' </summary>
        Public Function GK_GodisnjiObrasci_ExcelPriprema(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal nizKontaVoda As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_GodisnjiObrasci_ExcelPriprema
            Return MyBase.Channel.GK_GodisnjiObrasci_ExcelPriprema(FirmaID, DatumOd, DatumDo, nizKontaVoda)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous programming model pair; pass the returned IAsyncResult to
        ''' EndGK_GodisnjiObrasci_ExcelPriprema to collect the DataSet or the exception.
        ''' EditorBrowsable Advanced hides the method from default IntelliSense listings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_GodisnjiObrasci_ExcelPriprema(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal nizKontaVoda As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_GodisnjiObrasci_ExcelPriprema
            Return MyBase.Channel.BeginGK_GodisnjiObrasci_ExcelPriprema(FirmaID, DatumOd, DatumDo, nizKontaVoda, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by the matching Begin method; an error from the remote call is
        ''' thrown here, not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_GodisnjiObrasci_ExcelPriprema(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_GodisnjiObrasci_ExcelPriprema
            Return MyBase.Channel.EndGK_GodisnjiObrasci_ExcelPriprema(result)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this with the array built in GK_GodisnjiObrasci_ExcelPripremaAsync.
        ''' Slots 0 to 3 must hold FirmaID, DatumOd, DatumDo and nizKontaVoda, because CType unboxes
        ''' by position: a String sitting in slot 1 would throw InvalidCastException.
        ''' </summary>
        Private Function OnBeginGK_GodisnjiObrasci_ExcelPriprema(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim þFirmaID As String = CType(inValues(0),String)
            Dim þDatumOd As Date = CType(inValues(1),Date)
            Dim þDatumDo As Date = CType(inValues(2),Date)
            Dim þnizKontaVoda As String = CType(inValues(3),String)
            Return Me.BeginGK_GodisnjiObrasci_ExcelPriprema(þFirmaID, þDatumOd, þDatumDo, þnizKontaVoda, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the single DataSet into a one-element array; the Completed handler receives this
        ''' array as e.Results, so the DataSet sits at index 0.
        ''' </summary>
        Private Function OnEndGK_GodisnjiObrasci_ExcelPriprema(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndGK_GodisnjiObrasci_ExcelPriprema(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' VB exposes an event's hidden backing field as the event name plus Event. Checking it for
        ''' Nothing skips building the event arguments when no handler is attached, since RaiseEvent
        ''' on its own would already do nothing in that case.
        ''' </summary>
        Private Sub OnGK_GodisnjiObrasci_ExcelPripremaCompleted(ByVal state As Object)
            If (Not (Me.GK_GodisnjiObrasci_ExcelPripremaCompletedEvent) Is Nothing) Then
                ' The state InvokeAsync passes here is its InvokeAsyncCompletedEventArgs, which
                ' carries the Results from OnEnd, any Error thrown by End, the Cancelled flag and
                ' the caller's UserState.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GK_GodisnjiObrasci_ExcelPripremaCompleted(Me, New GK_GodisnjiObrasci_ExcelPripremaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers cannot use a token to
        ''' tell overlapping calls of this operation apart.
        ''' </summary>
        Public Overloads Sub GK_GodisnjiObrasci_ExcelPripremaAsync(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal nizKontaVoda As String)
            Me.GK_GodisnjiObrasci_ExcelPripremaAsync(FirmaID, DatumOd, DatumDo, nizKontaVoda, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full overload that the shorter one calls; userState is passed through untouched and
        ''' comes back on the Completed event's arguments.
        ''' </summary>
        Public Overloads Sub GK_GodisnjiObrasci_ExcelPripremaAsync(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal nizKontaVoda As String, ByVal userState As Object)
            If (Me.onBeginGK_GodisnjiObrasci_ExcelPripremaDelegate Is Nothing) Then
                Me.onBeginGK_GodisnjiObrasci_ExcelPripremaDelegate = AddressOf Me.OnBeginGK_GodisnjiObrasci_ExcelPriprema
            End If
            If (Me.onEndGK_GodisnjiObrasci_ExcelPripremaDelegate Is Nothing) Then
                Me.onEndGK_GodisnjiObrasci_ExcelPripremaDelegate = AddressOf Me.OnEndGK_GodisnjiObrasci_ExcelPriprema
            End If
            If (Me.onGK_GodisnjiObrasci_ExcelPripremaCompletedDelegate Is Nothing) Then
                Me.onGK_GodisnjiObrasci_ExcelPripremaCompletedDelegate = AddressOf Me.OnGK_GodisnjiObrasci_ExcelPripremaCompleted
            End If
            ' The order of this array is what OnBeginGK_GodisnjiObrasci_ExcelPriprema reads, so
            ' adding or reordering parameters means changing both places together.
            Me.InvokeAsync(Me.onBeginGK_GodisnjiObrasci_ExcelPripremaDelegate, New Object() {FirmaID, DatumOd, DatumDo, nizKontaVoda}, Me.onEndGK_GodisnjiObrasci_ExcelPripremaDelegate, Me.onGK_GodisnjiObrasci_ExcelPripremaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: the whole request travels as one GKKarticeRequest and the reply
        ''' arrives as a RobnoResponseByte. This is the member that implements the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function KontaPartneriIzvjestajByte(ByVal request As LineWin.CloudGK.GKKarticeRequest) As LineWin.CloudGK.RobnoResponseByte Implements LineWin.CloudGK.ICloudGK.KontaPartneriIzvjestajByte
            Return MyBase.Channel.KontaPartneriIzvjestajByte(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped overload: copies eleven separate arguments into a new GKKarticeRequest, calls
        ''' the interface member, then splits the response. IsZip and Odgovor come back through the
        ''' ByRef parameters and Bajtovi is the return value. For example, a reply with IsZip True
        ''' and Bajtovi holding 2048 bytes returns that array and sets the caller's IsZip to True;
        ''' this method does not decompress the bytes.
        ''' </summary>
        Public Overloads Function KontaPartneriIzvjestajByte(ByVal FirmaID As String, ByVal nazivIzvjestaja As String, ByVal nizKonta_ObrJed_SIFRA As String, ByVal nizPartnera As String, ByVal Valuta As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal IsPromet As Boolean, ByVal SamoTekuciPeriod As Boolean, ByVal Jezik As String, ByVal nizKontaPLU As String, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()
            Dim inValue As LineWin.CloudGK.GKKarticeRequest = New LineWin.CloudGK.GKKarticeRequest()
            inValue.FirmaID = FirmaID
            inValue.nazivIzvjestaja = nazivIzvjestaja
            inValue.nizKonta_ObrJed_SIFRA = nizKonta_ObrJed_SIFRA
            inValue.nizPartnera = nizPartnera
            inValue.Valuta = Valuta
            inValue.OdDatuma = OdDatuma
            inValue.DoDatuma = DoDatuma
            inValue.IsPromet = IsPromet
            inValue.SamoTekuciPeriod = SamoTekuciPeriod
            inValue.Jezik = Jezik
            inValue.nizKontaPLU = nizKontaPLU
            ' Casting Me to ICloudGK sends the call through the interface, so the request-object
            ' member above, and through it the channel, handles the call.
            Dim retVal As LineWin.CloudGK.RobnoResponseByte = CType(Me,LineWin.CloudGK.ICloudGK).KontaPartneriIzvjestajByte(inValue)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Begin form that takes a prepared request object; finish it with
        ''' EndKontaPartneriIzvjestajByte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKontaPartneriIzvjestajByte(ByVal request As LineWin.CloudGK.GKKarticeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKontaPartneriIzvjestajByte
            Return MyBase.Channel.BeginKontaPartneriIzvjestajByte(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same GKKarticeRequest as the blocking overload, field for field, and starts
        ''' the call through the interface; the End overload with ByRef parameters unpacks the
        ''' reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKontaPartneriIzvjestajByte(ByVal FirmaID As String, ByVal nazivIzvjestaja As String, ByVal nizKonta_ObrJed_SIFRA As String, ByVal nizPartnera As String, ByVal Valuta As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal IsPromet As Boolean, ByVal SamoTekuciPeriod As Boolean, ByVal Jezik As String, ByVal nizKontaPLU As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudGK.GKKarticeRequest = New LineWin.CloudGK.GKKarticeRequest()
            inValue.FirmaID = FirmaID
            inValue.nazivIzvjestaja = nazivIzvjestaja
            inValue.nizKonta_ObrJed_SIFRA = nizKonta_ObrJed_SIFRA
            inValue.nizPartnera = nizPartnera
            inValue.Valuta = Valuta
            inValue.OdDatuma = OdDatuma
            inValue.DoDatuma = DoDatuma
            inValue.IsPromet = IsPromet
            inValue.SamoTekuciPeriod = SamoTekuciPeriod
            inValue.Jezik = Jezik
            inValue.nizKontaPLU = nizKontaPLU
            Return CType(Me,LineWin.CloudGK.ICloudGK).BeginKontaPartneriIzvjestajByte(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole RobnoResponseByte, so callers who want the wrapper can read IsZip,
        ''' Odgovor and Bajtovi themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKontaPartneriIzvjestajByte(ByVal result As System.IAsyncResult) As LineWin.CloudGK.RobnoResponseByte Implements LineWin.CloudGK.ICloudGK.EndKontaPartneriIzvjestajByte
            Return MyBase.Channel.EndKontaPartneriIzvjestajByte(result)
        End Function
        
        ''' <summary>
        ''' Finishes the call and splits the response the same way as the blocking overload: IsZip
        ''' and Odgovor through the ByRef parameters, Bajtovi as the return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKontaPartneriIzvjestajByte(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()
            Dim retVal As LineWin.CloudGK.RobnoResponseByte = CType(Me,LineWin.CloudGK.ICloudGK).EndKontaPartneriIzvjestajByte(result)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Unpacks eleven values by position. Slots 0 to 10 follow the parameter order of
        ''' KontaPartneriIzvjestajByteAsync, with the dates at 5 and 6 and the two Boolean flags at
        ''' 7 and 8.
        ''' </summary>
        Private Function OnBeginKontaPartneriIzvjestajByte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim þFirmaID As String = CType(inValues(0),String)
            Dim þnazivIzvjestaja As String = CType(inValues(1),String)
            Dim þnizKonta_ObrJed_SIFRA As String = CType(inValues(2),String)
            Dim þnizPartnera As String = CType(inValues(3),String)
            Dim þValuta As String = CType(inValues(4),String)
            Dim þOdDatuma As Date = CType(inValues(5),Date)
            Dim þDoDatuma As Date = CType(inValues(6),Date)
            Dim þIsPromet As Boolean = CType(inValues(7),Boolean)
            Dim þSamoTekuciPeriod As Boolean = CType(inValues(8),Boolean)
            Dim þJezik As String = CType(inValues(9),String)
            Dim þnizKontaPLU As String = CType(inValues(10),String)
            Return Me.BeginKontaPartneriIzvjestajByte(þFirmaID, þnazivIzvjestaja, þnizKonta_ObrJed_SIFRA, þnizPartnera, þValuta, þOdDatuma, þDoDatuma, þIsPromet, þSamoTekuciPeriod, þJezik, þnizKontaPLU, callback, asyncState)
        End Function
        
        Private Function OnEndKontaPartneriIzvjestajByte(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization from ClientBase returns the type's default, here
            ' False and Nothing, so the ByRef locals are definitely assigned before End overwrites
            ' them.
            Dim þIsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim þOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndKontaPartneriIzvjestajByte(result, þIsZip, þOdgovor)
            ' The results array holds IsZip at 0, Odgovor at 1 and the byte array at 2.
            ' KontaPartneriIzvjestajByteCompletedEventArgs receives this array as e.Results, so
            ' reordering it changes what each of its positions holds.
            Return New Object() {þIsZip, þOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Same guard and wrapping as the other completion handlers; the typed event arguments are
        ''' built from the three-element results array.
        ''' </summary>
        Private Sub OnKontaPartneriIzvjestajByteCompleted(ByVal state As Object)
            If (Not (Me.KontaPartneriIzvjestajByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KontaPartneriIzvjestajByteCompleted(Me, New KontaPartneriIzvjestajByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub KontaPartneriIzvjestajByteAsync(ByVal FirmaID As String, ByVal nazivIzvjestaja As String, ByVal nizKonta_ObrJed_SIFRA As String, ByVal nizPartnera As String, ByVal Valuta As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal IsPromet As Boolean, ByVal SamoTekuciPeriod As Boolean, ByVal Jezik As String, ByVal nizKontaPLU As String)
            Me.KontaPartneriIzvjestajByteAsync(FirmaID, nazivIzvjestaja, nizKonta_ObrJed_SIFRA, nizPartnera, Valuta, OdDatuma, DoDatuma, IsPromet, SamoTekuciPeriod, Jezik, nizKontaPLU, Nothing)
        End Sub
        
        Public Overloads Sub KontaPartneriIzvjestajByteAsync(ByVal FirmaID As String, ByVal nazivIzvjestaja As String, ByVal nizKonta_ObrJed_SIFRA As String, ByVal nizPartnera As String, ByVal Valuta As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal IsPromet As Boolean, ByVal SamoTekuciPeriod As Boolean, ByVal Jezik As String, ByVal nizKontaPLU As String, ByVal userState As Object)
            If (Me.onBeginKontaPartneriIzvjestajByteDelegate Is Nothing) Then
                Me.onBeginKontaPartneriIzvjestajByteDelegate = AddressOf Me.OnBeginKontaPartneriIzvjestajByte
            End If
            If (Me.onEndKontaPartneriIzvjestajByteDelegate Is Nothing) Then
                Me.onEndKontaPartneriIzvjestajByteDelegate = AddressOf Me.OnEndKontaPartneriIzvjestajByte
            End If
            If (Me.onKontaPartneriIzvjestajByteCompletedDelegate Is Nothing) Then
                Me.onKontaPartneriIzvjestajByteCompletedDelegate = AddressOf Me.OnKontaPartneriIzvjestajByteCompleted
            End If
            ' The eleven arguments are boxed in declaration order; the Date and Boolean values
            ' boxed here are unboxed again in OnBeginKontaPartneriIzvjestajByte.
            Me.InvokeAsync(Me.onBeginKontaPartneriIzvjestajByteDelegate, New Object() {FirmaID, nazivIzvjestaja, nizKonta_ObrJed_SIFRA, nizPartnera, Valuta, OdDatuma, DoDatuma, IsPromet, SamoTekuciPeriod, Jezik, nizKontaPLU}, Me.onEndKontaPartneriIzvjestajByteDelegate, Me.onKontaPartneriIzvjestajByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Passes Godina_0AsAll on unchanged; this code gives 0 or any other year value no special
        ''' meaning.
        ''' </summary>
        Public Function Cesije_Grid(ByVal Firma As String, ByVal Godina_0AsAll As Integer) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Cesije_Grid
            Return MyBase.Channel.Cesije_Grid(Firma, Godina_0AsAll)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCesije_Grid(ByVal Firma As String, ByVal Godina_0AsAll As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginCesije_Grid
            Return MyBase.Channel.BeginCesije_Grid(Firma, Godina_0AsAll, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCesije_Grid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndCesije_Grid
            Return MyBase.Channel.EndCesije_Grid(result)
        End Function
        
        ''' <summary>
        ''' Two-slot layout: the firm string at index 0 and the boxed Integer year at index 1.
        ''' </summary>
        Private Function OnBeginCesije_Grid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim þFirma As String = CType(inValues(0),String)
            Dim þGodina_0AsAll As Integer = CType(inValues(1),Integer)
            Return Me.BeginCesije_Grid(þFirma, þGodina_0AsAll, callback, asyncState)
        End Function
        
        Private Function OnEndCesije_Grid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCesije_Grid(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnCesije_GridCompleted(ByVal state As Object)
            If (Not (Me.Cesije_GridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Cesije_GridCompleted(Me, New Cesije_GridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Cesije_GridAsync(ByVal Firma As String, ByVal Godina_0AsAll As Integer)
            Me.Cesije_GridAsync(Firma, Godina_0AsAll, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing a different userState object with each call lets a Cesije_GridCompleted handler
        ''' match each result to its request when several loads overlap.
        ''' </summary>
        Public Overloads Sub Cesije_GridAsync(ByVal Firma As String, ByVal Godina_0AsAll As Integer, ByVal userState As Object)
            If (Me.onBeginCesije_GridDelegate Is Nothing) Then
                Me.onBeginCesije_GridDelegate = AddressOf Me.OnBeginCesije_Grid
            End If
            If (Me.onEndCesije_GridDelegate Is Nothing) Then
                Me.onEndCesije_GridDelegate = AddressOf Me.OnEndCesije_Grid
            End If
            If (Me.onCesije_GridCompletedDelegate Is Nothing) Then
                Me.onCesije_GridCompletedDelegate = AddressOf Me.OnCesije_GridCompleted
            End If
            Me.InvokeAsync(Me.onBeginCesije_GridDelegate, New Object() {Firma, Godina_0AsAll}, Me.onEndCesije_GridDelegate, Me.onCesije_GridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends FirmaID and ID unchanged and returns the service's DataSet; ID is not checked
        ''' here, so zero or negative values are passed on as given.
        ''' </summary>
        Public Function Cesije_KnjizenjeGrid(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Cesije_KnjizenjeGrid
            Return MyBase.Channel.Cesije_KnjizenjeGrid(FirmaID, ID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCesije_KnjizenjeGrid(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginCesije_KnjizenjeGrid
            Return MyBase.Channel.BeginCesije_KnjizenjeGrid(FirmaID, ID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCesije_KnjizenjeGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndCesije_KnjizenjeGrid
            Return MyBase.Channel.EndCesije_KnjizenjeGrid(result)
        End Function
        
        ''' <summary>
        ''' Same two-slot layout as OnBeginCesije_Grid: the String at 0 and the Integer at 1.
        ''' </summary>
        Private Function OnBeginCesije_KnjizenjeGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim þFirmaID As String = CType(inValues(0),String)
            Dim þID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCesije_KnjizenjeGrid(þFirmaID, þID, callback, asyncState)
        End Function
        
        Private Function OnEndCesije_KnjizenjeGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCesije_KnjizenjeGrid(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnCesije_KnjizenjeGridCompleted(ByVal state As Object)
            If (Not (Me.Cesije_KnjizenjeGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Cesije_KnjizenjeGridCompleted(Me, New Cesije_KnjizenjeGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Cesije_KnjizenjeGridAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Cesije_KnjizenjeGridAsync(FirmaID, ID, Nothing)
        End Sub
        
        Public Overloads Sub Cesije_KnjizenjeGridAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginCesije_KnjizenjeGridDelegate Is Nothing) Then
                Me.onBeginCesije_KnjizenjeGridDelegate = AddressOf Me.OnBeginCesije_KnjizenjeGrid
            End If
            If (Me.onEndCesije_KnjizenjeGridDelegate Is Nothing) Then
                Me.onEndCesije_KnjizenjeGridDelegate = AddressOf Me.OnEndCesije_KnjizenjeGrid
            End If
            If (Me.onCesije_KnjizenjeGridCompletedDelegate Is Nothing) Then
                Me.onCesije_KnjizenjeGridCompletedDelegate = AddressOf Me.OnCesije_KnjizenjeGridCompleted
            End If
            ' Delegates are cached per operation, so these fields are separate from the
            ' Cesije_Grid ones even though both operations take the same argument shape.
            Me.InvokeAsync(Me.onBeginCesije_KnjizenjeGridDelegate, New Object() {FirmaID, ID}, Me.onEndCesije_KnjizenjeGridDelegate, Me.onCesije_KnjizenjeGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Void operation with no return value; the only sign of success is that the call returns
        ''' without an exception.
        ''' </summary>
        Public Sub Cesije_Brisi(ByVal Firma As String, ByVal ID As Integer) Implements LineWin.CloudGK.ICloudGK.Cesije_Brisi
            MyBase.Channel.Cesije_Brisi(Firma, ID)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCesije_Brisi(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginCesije_Brisi
            Return MyBase.Channel.BeginCesije_Brisi(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End call of a void operation must still be made, because that is where a remote
        ''' failure is rethrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndCesije_Brisi(ByVal result As System.IAsyncResult) Implements LineWin.CloudGK.ICloudGK.EndCesije_Brisi
            MyBase.Channel.EndCesije_Brisi(result)
        End Sub
        
        Private Function OnBeginCesije_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim þFirma As String = CType(inValues(0),String)
            Dim þID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCesije_Brisi(þFirma, þID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because the operation has no results, so e.Results in the completion
        ''' state is Nothing.
        ''' </summary>
        Private Function OnEndCesije_Brisi(ByVal result As System.IAsyncResult) As Object()
            Me.EndCesije_Brisi(result)
            Return Nothing
        End Function
        
        Private Sub OnCesije_BrisiCompleted(ByVal state As Object)
            If (Not (Me.Cesije_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Uses plain AsyncCompletedEventArgs, which has no Results property; handlers
                ' learn the outcome only from Error and Cancelled.
                RaiseEvent Cesije_BrisiCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Cesije_BrisiAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.Cesije_BrisiAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Two-argument layout like the other delete and grid operations, with Firma at 0 and ID at
        ''' 1 in the array built below.
        ''' </summary>
        Public Overloads Sub Cesije_BrisiAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginCesije_BrisiDelegate Is Nothing) Then
                Me.onBeginCesije_BrisiDelegate = AddressOf Me.OnBeginCesije_Brisi
            End If
            If (Me.onEndCesije_BrisiDelegate Is Nothing) Then
                Me.onEndCesije_BrisiDelegate = AddressOf Me.OnEndCesije_Brisi
            End If
            If (Me.onCesije_BrisiCompletedDelegate Is Nothing) Then
                Me.onCesije_BrisiCompletedDelegate = AddressOf Me.OnCesije_BrisiCompleted
            End If
            Me.InvokeAsync(Me.onBeginCesije_BrisiDelegate, New Object() {Firma, ID}, Me.onEndCesije_BrisiDelegate, Me.onCesije_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends thirteen fields and returns the Integer the service replies with. IsNew is only
        ''' passed along with ID; this code makes no choice of its own between inserting and
        ''' updating.
        ''' </summary>
        Public Function Cesije_Snimi(ByVal Firma As String, ByVal ID As Integer, ByVal Cesus As String, ByVal Cedent As String, ByVal Cesionar As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal Tip As Short, ByVal KontoPot As String, ByVal KontoObav As String, ByVal IsNew As Boolean, ByVal Napomena As String) As Integer Implements LineWin.CloudGK.ICloudGK.Cesije_Snimi
            Return MyBase.Channel.Cesije_Snimi(Firma, ID, Cesus, Cedent, Cesionar, Iznos, Broj, Datum, Tip, KontoPot, KontoObav, IsNew, Napomena)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCesije_Snimi(ByVal Firma As String, ByVal ID As Integer, ByVal Cesus As String, ByVal Cedent As String, ByVal Cesionar As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal Tip As Short, ByVal KontoPot As String, ByVal KontoObav As String, ByVal IsNew As Boolean, ByVal Napomena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginCesije_Snimi
            Return MyBase.Channel.BeginCesije_Snimi(Firma, ID, Cesus, Cedent, Cesionar, Iznos, Broj, Datum, Tip, KontoPot, KontoObav, IsNew, Napomena, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCesije_Snimi(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudGK.ICloudGK.EndCesije_Snimi
            Return MyBase.Channel.EndCesije_Snimi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks thirteen values by position: Iznos as Decimal at 5, Datum as Date at 7, Tip as
        ''' Short at 8 and IsNew as Boolean at 11. The typed parameters of Cesije_SnimiAsync make
        ''' sure each slot holds a value of the right type.
        ''' </summary>
        Private Function OnBeginCesije_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim þFirma As String = CType(inValues(0),String)
            Dim þID As Integer = CType(inValues(1),Integer)
            Dim þCesus As String = CType(inValues(2),String)
            Dim þCedent As String = CType(inValues(3),String)
            Dim þCesionar As String = CType(inValues(4),String)
            Dim þIznos As Decimal = CType(inValues(5),Decimal)
            Dim þBroj As String = CType(inValues(6),String)
            Dim þDatum As Date = CType(inValues(7),Date)
            Dim þTip As Short = CType(inValues(8),Short)
            Dim þKontoPot As String = CType(inValues(9),String)
            Dim þKontoObav As String = CType(inValues(10),String)
            Dim þIsNew As Boolean = CType(inValues(11),Boolean)
            Dim þNapomena As String = CType(inValues(12),String)
            Return Me.BeginCesije_Snimi(þFirma, þID, þCesus, þCedent, þCesionar, þIznos, þBroj, þDatum, þTip, þKontoPot, þKontoObav, þIsNew, þNapomena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Integer reply into a one-element array, which becomes e.Results.
        ''' </summary>
        Private Function OnEndCesije_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndCesije_Snimi(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnCesije_SnimiCompleted(ByVal state As Object)
            If (Not (Me.Cesije_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Cesije_SnimiCompletedEventArgs is built from the one-element results array, so
                ' the Integer reply is in its only slot.
                RaiseEvent Cesije_SnimiCompleted(Me, New Cesije_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Cesije_SnimiAsync(ByVal Firma As String, ByVal ID As Integer, ByVal Cesus As String, ByVal Cedent As String, ByVal Cesionar As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal Tip As Short, ByVal KontoPot As String, ByVal KontoObav As String, ByVal IsNew As Boolean, ByVal Napomena As String)
            Me.Cesije_SnimiAsync(Firma, ID, Cesus, Cedent, Cesionar, Iznos, Broj, Datum, Tip, KontoPot, KontoObav, IsNew, Napomena, Nothing)
        End Sub
        
        Public Overloads Sub Cesije_SnimiAsync(ByVal Firma As String, ByVal ID As Integer, ByVal Cesus As String, ByVal Cedent As String, ByVal Cesionar As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal Tip As Short, ByVal KontoPot As String, ByVal KontoObav As String, ByVal IsNew As Boolean, ByVal Napomena As String, ByVal userState As Object)
            If (Me.onBeginCesije_SnimiDelegate Is Nothing) Then
                Me.onBeginCesije_SnimiDelegate = AddressOf Me.OnBeginCesije_Snimi
            End If
            If (Me.onEndCesije_SnimiDelegate Is Nothing) Then
                Me.onEndCesije_SnimiDelegate = AddressOf Me.OnEndCesije_Snimi
            End If
            If (Me.onCesije_SnimiCompletedDelegate Is Nothing) Then
                Me.onCesije_SnimiCompletedDelegate = AddressOf Me.OnCesije_SnimiCompleted
            End If
            ' This array must match OnBeginCesije_Snimi slot by slot. Cedent and Cesionar are both
            ' Strings, so swapping them would raise no cast error and would quietly send each
            ' value in the other's place.
            Me.InvokeAsync(Me.onBeginCesije_SnimiDelegate, New Object() {Firma, ID, Cesus, Cedent, Cesionar, Iznos, Broj, Datum, Tip, KontoPot, KontoObav, IsNew, Napomena}, Me.onEndCesije_SnimiDelegate, Me.onCesije_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's DataSet for the given Firma and ID.
        ''' </summary>
        Public Function Cesije_Print(ByVal Firma As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Cesije_Print
            Return MyBase.Channel.Cesije_Print(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Begin half of Cesije_Print; the caller supplies callback and asyncState and later
        ''' finishes the call with the IAsyncResult returned here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCesije_Print(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginCesije_Print
            Return MyBase.Channel.BeginCesije_Print(Firma, ID, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
