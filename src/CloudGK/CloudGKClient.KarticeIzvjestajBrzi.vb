' Wraps the remote GK_SaldoKupcaZaFakturu, KarticeIzvjestajBrziByte, KarticeIzvjestajBrziByteExt
' and KarticeIzvjestajBrziPrometByte operations of a WCF client in three calling styles: blocking
' calls, Begin/End pairs that forward to the channel, and event-based Async methods that raise a
' Completed event. Each Async method hands ClientBase.InvokeAsync an Object array of its arguments
' and three cached delegates. The framework calls the OnBegin delegate, which unpacks the array by
' position and calls the matching Begin method, then the OnEnd delegate, which calls End and packs
' the results into an array, then the OnCompleted delegate, which turns that array into typed
' event arguments. The three report operations share one request type, GKKarticeRequest, and one
' response type, RobnoResponseByte, which the flattened overloads split into two ByRef outputs and
' a byte array. The delegate fields are filled on first use and reused by every later call on the
' same client instance.
Option Strict On
Option Explicit On

Imports System.ComponentModel

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK

        ''' <summary>
        ''' Starts GK_SS_PocStanje_Byte without blocking. The four arguments travel in an Object
        ''' array in the order Firma, xGodina, iVrsta, sMessage, and InvokeAsync passes that same
        ''' array to the OnBegin target as inValues.
        ''' </summary>
        Public Overloads Sub GK_SS_PocStanje_ByteAsync(Firma As String, xGodina As String, iVrsta As Short, sMessage As String, userState As Object)
            ' Delegates are created only on the first Async call and kept in fields, so later
            ' calls reuse the same instances instead of allocating three new delegates each time.
            If (Me.onBeginGK_SS_PocStanje_ByteDelegate Is Nothing) Then
                Me.onBeginGK_SS_PocStanje_ByteDelegate = AddressOf Me.OnBeginGK_SS_PocStanje_Byte
            End If

            If (Me.onEndGK_SS_PocStanje_ByteDelegate Is Nothing) Then
                Me.onEndGK_SS_PocStanje_ByteDelegate = AddressOf Me.OnEndGK_SS_PocStanje_Byte
            End If

            If (Me.onGK_SS_PocStanje_ByteCompletedDelegate Is Nothing) Then
                Me.onGK_SS_PocStanje_ByteCompletedDelegate = AddressOf Me.OnGK_SS_PocStanje_ByteCompleted
            End If

            ' userState goes to InvokeAsync and comes back unchanged in the Completed event
            ' arguments, which lets a caller tell apart several overlapping calls to the same
            ' operation.
            MyBase.InvokeAsync(Me.onBeginGK_SS_PocStanje_ByteDelegate, New Object() {Firma, xGodina, iVrsta, sMessage}, Me.onEndGK_SS_PocStanje_ByteDelegate, Me.onGK_SS_PocStanje_ByteCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call that returns the Decimal straight from the channel. Any exception the
        ''' channel raises, such as a fault or a timeout, reaches the caller because nothing here
        ''' catches it.
        ''' </summary>
        Public Function GK_SaldoKupcaZaFakturu(FirmaID As String, Kupac As String, Datum As Date) As Decimal Implements ICloudGK.GK_SaldoKupcaZaFakturu
            Return MyBase.Channel.GK_SaldoKupcaZaFakturu(FirmaID, Kupac, Datum)
        End Function

        ''' <summary>
        ''' Advanced hides this member from IntelliSense by default. The Begin/End pair is the
        ''' lower-level asynchronous form that the Async methods are built on.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function BeginGK_SaldoKupcaZaFakturu(FirmaID As String, Kupac As String, Datum As Date, callback As AsyncCallback, asyncState As Object) As System.IAsyncResult Implements ICloudGK.BeginGK_SaldoKupcaZaFakturu
            ' The IAsyncResult returned here must later be passed to EndGK_SaldoKupcaZaFakturu to
            ' get the Decimal and to observe any error.
            Return MyBase.Channel.BeginGK_SaldoKupcaZaFakturu(FirmaID, Kupac, Datum, callback, asyncState)
        End Function

        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function EndGK_SaldoKupcaZaFakturu(result As System.IAsyncResult) As Decimal Implements ICloudGK.EndGK_SaldoKupcaZaFakturu
            Return MyBase.Channel.EndGK_SaldoKupcaZaFakturu(result)
        End Function

        ''' <summary>
        ''' Target of the begin delegate. InvokeAsync passes the array built in
        ''' GK_SaldoKupcaZaFakturuAsync, so index 0 is FirmaID, 1 is Kupac and 2 is Datum.
        ''' </summary>
        Private Function OnBeginGK_SaldoKupcaZaFakturu(inValues As Object(), callback As AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim Kupac As String = CType(inValues(1), String)
            ' Datum arrives boxed and this conversion unboxes it. It must stay at index 2 to match
            ' the array built for InvokeAsync.
            Dim Datum As Date = CType(inValues(2), Date)
            Return Me.BeginGK_SaldoKupcaZaFakturu(FirmaID, Kupac, Datum, callback, asyncState)
        End Function

        ''' <summary>
        ''' Target of the end delegate. The Decimal result is boxed into a one-element array, so
        ''' e.Results carries the balance at index 0.
        ''' </summary>
        Private Function OnEndGK_SaldoKupcaZaFakturu(result As System.IAsyncResult) As Object()
            Dim retVal As Decimal = Me.EndGK_SaldoKupcaZaFakturu(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Target of the completed delegate, called by InvokeAsync after the end delegate has run
        ''' or failed. state is the InvokeAsyncCompletedEventArgs that ClientBase builds.
        ''' </summary>
        Private Sub OnGK_SaldoKupcaZaFakturuCompleted(ByVal state As Object)
            ' GK_SaldoKupcaZaFakturuCompletedEvent is the event's backing field. When no handler
            ' is attached, both the cast and the new argument object are skipped.
            If (Not (Me.GK_SaldoKupcaZaFakturuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments.
                ' When the call failed, the exception sits in Error instead of being thrown here.
                RaiseEvent GK_SaldoKupcaZaFakturuCompleted(Me, New GK_SaldoKupcaZaFakturuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without userState. Passing Nothing means handlers cannot use UserState to tell
        ''' concurrent calls apart.
        ''' </summary>
        Public Overloads Sub GK_SaldoKupcaZaFakturuAsync(FirmaID As String, Kupac As String, Datum As Date)
            Me.GK_SaldoKupcaZaFakturuAsync(FirmaID, Kupac, Datum, Nothing)
        End Sub

        ''' <summary>
        ''' Each call goes through InvokeAsync, which captures the caller's synchronization context.
        ''' When the call starts on a UI thread, the Completed event is raised back on that thread.
        ''' </summary>
        Public Overloads Sub GK_SaldoKupcaZaFakturuAsync(FirmaID As String, Kupac As String, Datum As Date, userState As Object)
            If (Me.onBeginGK_SaldoKupcaZaFakturuDelegate Is Nothing) Then
                Me.onBeginGK_SaldoKupcaZaFakturuDelegate = AddressOf Me.OnBeginGK_SaldoKupcaZaFakturu
            End If

            If (Me.onEndGK_SaldoKupcaZaFakturuDelegate Is Nothing) Then
                Me.onEndGK_SaldoKupcaZaFakturuDelegate = AddressOf Me.OnEndGK_SaldoKupcaZaFakturu
            End If

            If (Me.onGK_SaldoKupcaZaFakturuCompletedDelegate Is Nothing) Then
                Me.onGK_SaldoKupcaZaFakturuCompletedDelegate = AddressOf Me.OnGK_SaldoKupcaZaFakturuCompleted
            End If

            ' The array order FirmaID, Kupac, Datum is the contract with
            ' OnBeginGK_SaldoKupcaZaFakturu. Swapping the two strings without updating its indices
            ' would go unnoticed, because both are String and the conversions would still succeed.
            MyBase.InvokeAsync(Me.onBeginGK_SaldoKupcaZaFakturuDelegate, New Object() {FirmaID, Kupac, Datum}, Me.onEndGK_SaldoKupcaZaFakturuDelegate, Me.onGK_SaldoKupcaZaFakturuCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Request-object form. It is the only KarticeIzvjestajBrziByte overload that implements
        ''' ICloudGK and the point where the flattened overload below reaches the channel.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function KarticeIzvjestajBrziByte(request As GKKarticeRequest) As RobnoResponseByte Implements ICloudGK.KarticeIzvjestajBrziByte
            Return MyBase.Channel.KarticeIzvjestajBrziByte(request)
        End Function

        ''' <summary>
        ''' Flattened form: copies eleven arguments into a new GKKarticeRequest and makes one
        ''' blocking call. It then splits the RobnoResponseByte into two ByRef outputs and the byte
        ''' array return value.
        ''' </summary>
        Public Function KarticeIzvjestajBrziByte(FirmaID As String, nazivIzvjestaja As String, nizKonta_ObrJed_SIFRA As String, nizPartnera As String, Valuta As String, OdDatuma As Date, DoDatuma As Date, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Jezik As String, nizKontaPLU As String, <System.Runtime.InteropServices.Out()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.Out()> ByRef Odgovor As String) As Byte()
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
            ' Calling through the interface cast selects the request overload that implements
            ' ICloudGK, so this path and direct request callers end at the same Channel method.
            Dim retVal As LineWin.CloudGK.RobnoResponseByte = CType(Me, LineWin.CloudGK.ICloudGK).KarticeIzvjestajBrziByte(inValue)
            ' Nothing here decompresses anything, whatever IsZip says. The flag, the Odgovor text
            ' and the bytes are handed to the caller as the response holds them.
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function

        ''' <summary>
        ''' Begin form of the request overload, delegating straight to the channel. Its IAsyncResult
        ''' must be completed with one of the EndKarticeIzvjestajBrziByte overloads.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function BeginKarticeIzvjestajBrziByte(request As GKKarticeRequest, callback As AsyncCallback, asyncState As Object) As System.IAsyncResult Implements ICloudGK.BeginKarticeIzvjestajBrziByte
            Return MyBase.Channel.BeginKarticeIzvjestajBrziByte(request, callback, asyncState)
        End Function

        ''' <summary>
        ''' Builds the same GKKarticeRequest as the blocking flattened overload, then starts the
        ''' call. callback and asyncState pass through untouched.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function BeginKarticeIzvjestajBrziByte(FirmaID As String, nazivIzvjestaja As String, nizKonta_ObrJed_SIFRA As String, nizPartnera As String, Valuta As String, OdDatuma As Date, DoDatuma As Date, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Jezik As String, nizKontaPLU As String, callback As AsyncCallback, asyncState As Object) As System.IAsyncResult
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
            ' The interface cast routes to the request-based Begin overload above, which is the
            ' one that talks to the channel.
            Return CType(Me, LineWin.CloudGK.ICloudGK).BeginKarticeIzvjestajBrziByte(inValue, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the whole response object. The overload with ByRef outputs is a thin split of
        ''' this result.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function EndKarticeIzvjestajBrziByte(result As System.IAsyncResult) As RobnoResponseByte Implements ICloudGK.EndKarticeIzvjestajBrziByte
            Return MyBase.Channel.EndKarticeIzvjestajBrziByte(result)
        End Function

        ''' <summary>
        ''' Used by OnEndKarticeIzvjestajBrziByte. It ends a call started by either Begin overload,
        ''' since both produce an IAsyncResult from the same channel method.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function EndKarticeIzvjestajBrziByte(result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.Out()> ByRef Odgovor As String) As Byte()
            ' A failed remote call surfaces here during End, not in Begin. On the event-based
            ' path, InvokeAsync catches that exception and reports it as Error.
            Dim retVal As LineWin.CloudGK.RobnoResponseByte = CType(Me, LineWin.CloudGK.ICloudGK).EndKarticeIzvjestajBrziByte(result)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function

        ''' <summary>
        ''' Eleven positions in a fixed order: 0 FirmaID through 4 Valuta as strings, 5 and 6 the
        ''' two dates, 7 and 8 the two flags, and 9 Jezik and 10 nizKontaPLU.
        ''' </summary>
        Private Function OnBeginKarticeIzvjestajBrziByte(inValues As Object(), callback As AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim nazivIzvjestaja As String = CType(inValues(1), String)
            Dim nizKonta_ObrJed_SIFRA As String = CType(inValues(2), String)
            Dim nizPartnera As String = CType(inValues(3), String)
            Dim Valuta As String = CType(inValues(4), String)
            ' Indices 5 and 6 are both Date, so swapping them in the packing array would pass a
            ' reversed range without any conversion error. The same holds for the Boolean pair at
            ' 7 and 8.
            Dim OdDatuma As Date = CType(inValues(5), Date)
            Dim DoDatuma As Date = CType(inValues(6), Date)
            Dim IsPromet As Boolean = CType(inValues(7), Boolean)
            Dim SamoTekuciPeriod As Boolean = CType(inValues(8), Boolean)
            Dim Jezik As String = CType(inValues(9), String)
            Dim nizKontaPLU As String = CType(inValues(10), String)
            ' Continues through the flattened Begin overload, so one method builds the request for
            ' both the Begin/End and the Async paths.
            Return Me.BeginKarticeIzvjestajBrziByte(FirmaID, nazivIzvjestaja, nizKonta_ObrJed_SIFRA, nizPartnera, Valuta, OdDatuma, DoDatuma, IsPromet, SamoTekuciPeriod, Jezik, nizKontaPLU, callback, asyncState)
        End Function

        ''' <summary>
        ''' Runs once the channel call completes. The two locals receive the ByRef outputs from the
        ''' End overload and are then boxed with the bytes into one array.
        ''' </summary>
        Private Function OnEndKarticeIzvjestajBrziByte(result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives the type's default as a starting value: False
            ' here and Nothing for the string on the next line. The End call then overwrites both.
            Dim IsZip As Boolean = MyBase.GetDefaultValueForInitialization(Of Boolean)()
            Dim Odgovor As String = MyBase.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndKarticeIzvjestajBrziByte(result, IsZip, Odgovor)
            ' e.Results carries IsZip at 0, Odgovor at 1 and the bytes at 2. Any reader of Results
            ' depends on that order.
            Return New Object() {IsZip, Odgovor, retVal}
        End Function

        ''' <summary>
        ''' Called through the completion that InvokeAsync posts. It builds typed arguments only
        ''' when at least one handler is subscribed.
        ''' </summary>
        Private Sub OnKarticeIzvjestajBrziByteCompleted(ByVal state As Object)
            If (Not (Me.KarticeIzvjestajBrziByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Cancelled and UserState come straight from ClientBase. When End threw, Error
                ' holds that exception.
                RaiseEvent KarticeIzvjestajBrziByteCompleted(Me, New KarticeIzvjestajBrziByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Convenience overload that forwards all eleven values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub KarticeIzvjestajBrziByteAsync(FirmaID As String, nazivIzvjestaja As String, nizKonta_ObrJed_SIFRA As String, nizPartnera As String, Valuta As String, OdDatuma As Date, DoDatuma As Date, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Jezik As String, nizKontaPLU As String)
            Me.KarticeIzvjestajBrziByteAsync(FirmaID, nazivIzvjestaja, nizKonta_ObrJed_SIFRA, nizPartnera, Valuta, OdDatuma, DoDatuma, IsPromet, SamoTekuciPeriod, Jezik, nizKontaPLU, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based entry point that returns at once. The outcome, failures included, arrives
        ''' only through the KarticeIzvjestajBrziByteCompleted event.
        ''' </summary>
        Public Overloads Sub KarticeIzvjestajBrziByteAsync(FirmaID As String, nazivIzvjestaja As String, nizKonta_ObrJed_SIFRA As String, nizPartnera As String, Valuta As String, OdDatuma As Date, DoDatuma As Date, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Jezik As String, nizKontaPLU As String, userState As Object)
            If (Me.onBeginKarticeIzvjestajBrziByteDelegate Is Nothing) Then
                Me.onBeginKarticeIzvjestajBrziByteDelegate = AddressOf Me.OnBeginKarticeIzvjestajBrziByte
            End If

            If (Me.onEndKarticeIzvjestajBrziByteDelegate Is Nothing) Then
                Me.onEndKarticeIzvjestajBrziByteDelegate = AddressOf Me.OnEndKarticeIzvjestajBrziByte
            End If

            If (Me.onKarticeIzvjestajBrziByteCompletedDelegate Is Nothing) Then
                Me.onKarticeIzvjestajBrziByteCompletedDelegate = AddressOf Me.OnKarticeIzvjestajBrziByteCompleted
            End If

            ' The array order must match the indices read in OnBeginKarticeIzvjestajBrziByte.
            ' Adding a request field means extending this array, that method and the flattened
            ' Begin overload together.
            MyBase.InvokeAsync(Me.onBeginKarticeIzvjestajBrziByteDelegate, New Object() {FirmaID, nazivIzvjestaja, nizKonta_ObrJed_SIFRA, nizPartnera, Valuta, OdDatuma, DoDatuma, IsPromet, SamoTekuciPeriod, Jezik, nizKontaPLU}, Me.onEndKarticeIzvjestajBrziByteDelegate, Me.onKarticeIzvjestajBrziByteCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Ext variant with the same request and response types as KarticeIzvjestajBrziByte. It
        ''' calls a separate operation, KarticeIzvjestajBrziByteExt, on the channel.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function KarticeIzvjestajBrziByteExt(request As GKKarticeRequest) As RobnoResponseByte Implements ICloudGK.KarticeIzvjestajBrziByteExt
            Return MyBase.Channel.KarticeIzvjestajBrziByteExt(request)
        End Function

        ''' <summary>
        ''' Mirrors the flattened KarticeIzvjestajBrziByte overload field for field, and only the
        ''' channel operation differs. A change to how the request is built must be made in both.
        ''' </summary>
        Public Function KarticeIzvjestajBrziByteExt(FirmaID As String, nazivIzvjestaja As String, nizKonta_ObrJed_SIFRA As String, nizPartnera As String, Valuta As String, OdDatuma As Date, DoDatuma As Date, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Jezik As String, nizKontaPLU As String, <System.Runtime.InteropServices.Out()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.Out()> ByRef Odgovor As String) As Byte()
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
            ' Goes through the request-based Ext overload, the one implementing ICloudGK, to reach
            ' Channel.KarticeIzvjestajBrziByteExt.
            Dim retVal As LineWin.CloudGK.RobnoResponseByte = CType(Me, LineWin.CloudGK.ICloudGK).KarticeIzvjestajBrziByteExt(inValue)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            ' The bytes are returned exactly as the response holds them. Odgovor and IsZip travel
            ' out separately through the ByRef parameters.
            Return retVal.Bajtovi
        End Function

        ''' <summary>
        ''' Lower-level Begin for Ext. Pair it only with an EndKarticeIzvjestajBrziByteExt overload,
        ''' since the result belongs to that channel operation.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function BeginKarticeIzvjestajBrziByteExt(request As GKKarticeRequest, callback As AsyncCallback, asyncState As Object) As System.IAsyncResult Implements ICloudGK.BeginKarticeIzvjestajBrziByteExt
            Return MyBase.Channel.BeginKarticeIzvjestajBrziByteExt(request, callback, asyncState)
        End Function

        ''' <summary>
        ''' Builds the Ext request and starts it. callback and asyncState go through to the channel
        ''' untouched.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function BeginKarticeIzvjestajBrziByteExt(FirmaID As String, nazivIzvjestaja As String, nizKonta_ObrJed_SIFRA As String, nizPartnera As String, Valuta As String, OdDatuma As Date, DoDatuma As Date, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Jezik As String, nizKontaPLU As String, callback As AsyncCallback, asyncState As Object) As System.IAsyncResult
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
            ' The cast reaches the request-based Begin overload that implements ICloudGK.
            Return CType(Me, LineWin.CloudGK.ICloudGK).BeginKarticeIzvjestajBrziByteExt(inValue, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the full RobnoResponseByte. The ByRef overload below only splits it.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function EndKarticeIzvjestajBrziByteExt(result As System.IAsyncResult) As RobnoResponseByte Implements ICloudGK.EndKarticeIzvjestajBrziByteExt
            Return MyBase.Channel.EndKarticeIzvjestajBrziByteExt(result)
        End Function

        ''' <summary>
        ''' Called by OnEndKarticeIzvjestajBrziByteExt. Both outputs are written before the byte
        ''' array is returned.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function EndKarticeIzvjestajBrziByteExt(result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.Out()> ByRef Odgovor As String) As Byte()
            Dim retVal As LineWin.CloudGK.RobnoResponseByte = CType(Me, LineWin.CloudGK.ICloudGK).EndKarticeIzvjestajBrziByteExt(result)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function

        ''' <summary>
        ''' Same eleven-slot layout as OnBeginKarticeIzvjestajBrziByte. The array built in
        ''' KarticeIzvjestajBrziByteExtAsync must keep that layout.
        ''' </summary>
        Private Function OnBeginKarticeIzvjestajBrziByteExt(inValues As Object(), callback As AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim nazivIzvjestaja As String = CType(inValues(1), String)
            Dim nizKonta_ObrJed_SIFRA As String = CType(inValues(2), String)
            Dim nizPartnera As String = CType(inValues(3), String)
            Dim Valuta As String = CType(inValues(4), String)
            Dim OdDatuma As Date = CType(inValues(5), Date)
            Dim DoDatuma As Date = CType(inValues(6), Date)
            Dim IsPromet As Boolean = CType(inValues(7), Boolean)
            Dim SamoTekuciPeriod As Boolean = CType(inValues(8), Boolean)
            Dim Jezik As String = CType(inValues(9), String)
            Dim nizKontaPLU As String = CType(inValues(10), String)
            ' Passes the unpacked values into the flattened Ext Begin overload, which rebuilds the
            ' GKKarticeRequest.
            Return Me.BeginKarticeIzvjestajBrziByteExt(FirmaID, nazivIzvjestaja, nizKonta_ObrJed_SIFRA, nizPartnera, Valuta, OdDatuma, DoDatuma, IsPromet, SamoTekuciPeriod, Jezik, nizKontaPLU, callback, asyncState)
        End Function

        ''' <summary>
        ''' Default values come first, the End call fills them, and then all three values are boxed
        ''' for e.Results.
        ''' </summary>
        Private Function OnEndKarticeIzvjestajBrziByteExt(result As System.IAsyncResult) As Object()
            Dim IsZip As Boolean = MyBase.GetDefaultValueForInitialization(Of Boolean)()
            Dim Odgovor As String = MyBase.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndKarticeIzvjestajBrziByteExt(result, IsZip, Odgovor)
            ' Same order as the non-Ext variant: IsZip, Odgovor, bytes.
            Return New Object() {IsZip, Odgovor, retVal}
        End Function

        ''' <summary>
        ''' Skips all work when KarticeIzvjestajBrziByteExtCompleted has no subscribers. Otherwise
        ''' it wraps the framework's arguments in the Ext-specific type.
        ''' </summary>
        Private Sub OnKarticeIzvjestajBrziByteExtCompleted(ByVal state As Object)
            If (Not (Me.KarticeIzvjestajBrziByteExtCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KarticeIzvjestajBrziByteExtCompleted(Me, New KarticeIzvjestajBrziByteExtCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards to the full overload below with Nothing as userState.
        ''' </summary>
        Public Overloads Sub KarticeIzvjestajBrziByteExtAsync(FirmaID As String, nazivIzvjestaja As String, nizKonta_ObrJed_SIFRA As String, nizPartnera As String, Valuta As String, OdDatuma As Date, DoDatuma As Date, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Jezik As String, nizKontaPLU As String)
            Me.KarticeIzvjestajBrziByteExtAsync(FirmaID, nazivIzvjestaja, nizKonta_ObrJed_SIFRA, nizPartnera, Valuta, OdDatuma, DoDatuma, IsPromet, SamoTekuciPeriod, Jezik, nizKontaPLU, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the Ext operation without blocking. The three delegates are created on first use
        ''' and reused for later calls on this instance.
        ''' </summary>
        Public Overloads Sub KarticeIzvjestajBrziByteExtAsync(FirmaID As String, nazivIzvjestaja As String, nizKonta_ObrJed_SIFRA As String, nizPartnera As String, Valuta As String, OdDatuma As Date, DoDatuma As Date, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Jezik As String, nizKontaPLU As String, userState As Object)
            If (Me.onBeginKarticeIzvjestajBrziByteExtDelegate Is Nothing) Then
                Me.onBeginKarticeIzvjestajBrziByteExtDelegate = AddressOf Me.OnBeginKarticeIzvjestajBrziByteExt
            End If

            If (Me.onEndKarticeIzvjestajBrziByteExtDelegate Is Nothing) Then
                Me.onEndKarticeIzvjestajBrziByteExtDelegate = AddressOf Me.OnEndKarticeIzvjestajBrziByteExt
            End If

            If (Me.onKarticeIzvjestajBrziByteExtCompletedDelegate Is Nothing) Then
                Me.onKarticeIzvjestajBrziByteExtCompletedDelegate = AddressOf Me.OnKarticeIzvjestajBrziByteExtCompleted
            End If

            ' Packs the eleven values in the order that OnBeginKarticeIzvjestajBrziByteExt reads
            ' them by index.
            MyBase.InvokeAsync(Me.onBeginKarticeIzvjestajBrziByteExtDelegate, New Object() {FirmaID, nazivIzvjestaja, nizKonta_ObrJed_SIFRA, nizPartnera, Valuta, OdDatuma, DoDatuma, IsPromet, SamoTekuciPeriod, Jezik, nizKontaPLU}, Me.onEndKarticeIzvjestajBrziByteExtDelegate, Me.onKarticeIzvjestajBrziByteExtCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Promet variant with the same request shape and response type, routed to
        ''' Channel.KarticeIzvjestajBrziPrometByte.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function KarticeIzvjestajBrziPrometByte(request As GKKarticeRequest) As RobnoResponseByte Implements ICloudGK.KarticeIzvjestajBrziPrometByte
            Return MyBase.Channel.KarticeIzvjestajBrziPrometByte(request)
        End Function

        ''' <summary>
        ''' Flattened Promet form. The IsPromet argument is copied into the request like any other
        ''' field, whichever operation is called.
        ''' </summary>
        Public Function KarticeIzvjestajBrziPrometByte(FirmaID As String, nazivIzvjestaja As String, nizKonta_ObrJed_SIFRA As String, nizPartnera As String, Valuta As String, OdDatuma As Date, DoDatuma As Date, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Jezik As String, nizKontaPLU As String, <System.Runtime.InteropServices.Out()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.Out()> ByRef Odgovor As String) As Byte()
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
            ' The cast picks the request-based Promet overload that implements ICloudGK.
            Dim retVal As LineWin.CloudGK.RobnoResponseByte = CType(Me, LineWin.CloudGK.ICloudGK).KarticeIzvjestajBrziPrometByte(inValue)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            ' IsZip and Odgovor are set before this return, so after a normal return both outputs
            ' hold the response's values.
            Return retVal.Bajtovi
        End Function

        ''' <summary>
        ''' Starts the Promet call on the channel. Complete it with an
        ''' EndKarticeIzvjestajBrziPrometByte overload.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function BeginKarticeIzvjestajBrziPrometByte(request As GKKarticeRequest, callback As AsyncCallback, asyncState As Object) As System.IAsyncResult Implements ICloudGK.BeginKarticeIzvjestajBrziPrometByte
            Return MyBase.Channel.BeginKarticeIzvjestajBrziPrometByte(request, callback, asyncState)
        End Function

        ''' <summary>
        ''' This request building duplicates the blocking Promet overload, so both need the same
        ''' change when the request grows.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function BeginKarticeIzvjestajBrziPrometByte(FirmaID As String, nazivIzvjestaja As String, nizKonta_ObrJed_SIFRA As String, nizPartnera As String, Valuta As String, OdDatuma As Date, DoDatuma As Date, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Jezik As String, nizKontaPLU As String, callback As AsyncCallback, asyncState As Object) As System.IAsyncResult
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
            ' Routes to the request-based Begin overload that implements the interface.
            Return CType(Me, LineWin.CloudGK.ICloudGK).BeginKarticeIzvjestajBrziPrometByte(inValue, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the whole response. Errors from the remote call surface here rather than in
        ''' Begin.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function EndKarticeIzvjestajBrziPrometByte(result As System.IAsyncResult) As RobnoResponseByte Implements ICloudGK.EndKarticeIzvjestajBrziPrometByte
            Return MyBase.Channel.EndKarticeIzvjestajBrziPrometByte(result)
        End Function

        ''' <summary>
        ''' Splits the response into the two outputs and the bytes. Used by
        ''' OnEndKarticeIzvjestajBrziPrometByte.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
        Public Function EndKarticeIzvjestajBrziPrometByte(result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.Out()> ByRef Odgovor As String) As Byte()
            Dim retVal As LineWin.CloudGK.RobnoResponseByte = CType(Me, LineWin.CloudGK.ICloudGK).EndKarticeIzvjestajBrziPrometByte(result)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function

        ''' <summary>
        ''' Same index layout as the other report variants: 0 to 4 strings, 5 and 6 dates, 7 and 8
        ''' flags, 9 and 10 strings.
        ''' </summary>
        Private Function OnBeginKarticeIzvjestajBrziPrometByte(inValues As Object(), callback As AsyncCallback, asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim nazivIzvjestaja As String = CType(inValues(1), String)
            Dim nizKonta_ObrJed_SIFRA As String = CType(inValues(2), String)
            Dim nizPartnera As String = CType(inValues(3), String)
            Dim Valuta As String = CType(inValues(4), String)
            Dim OdDatuma As Date = CType(inValues(5), Date)
            Dim DoDatuma As Date = CType(inValues(6), Date)
            Dim IsPromet As Boolean = CType(inValues(7), Boolean)
            Dim SamoTekuciPeriod As Boolean = CType(inValues(8), Boolean)
            Dim Jezik As String = CType(inValues(9), String)
            Dim nizKontaPLU As String = CType(inValues(10), String)
            ' Hands the unpacked values to the flattened Promet Begin overload.
            Return Me.BeginKarticeIzvjestajBrziPrometByte(FirmaID, nazivIzvjestaja, nizKonta_ObrJed_SIFRA, nizPartnera, Valuta, OdDatuma, DoDatuma, IsPromet, SamoTekuciPeriod, Jezik, nizKontaPLU, callback, asyncState)
        End Function

        ''' <summary>
        ''' Collects the outputs and the bytes into the array that InvokeAsync exposes as e.Results.
        ''' </summary>
        Private Function OnEndKarticeIzvjestajBrziPrometByte(result As System.IAsyncResult) As Object()
            Dim IsZip As Boolean = MyBase.GetDefaultValueForInitialization(Of Boolean)()
            Dim Odgovor As String = MyBase.GetDefaultValueForInitialization(Of String)()
            ' IsZip and Odgovor are passed ByRef and overwritten by the End overload.
            Dim retVal() As Byte = Me.EndKarticeIzvjestajBrziPrometByte(result, IsZip, Odgovor)
            Return New Object() {IsZip, Odgovor, retVal}
        End Function

        ''' <summary>
        ''' Wraps the framework's completion arguments in the Promet-specific type, but only when
        ''' KarticeIzvjestajBrziPrometByteCompleted has handlers.
        ''' </summary>
        Private Sub OnKarticeIzvjestajBrziPrometByteCompleted(ByVal state As Object)
            If (Not (Me.KarticeIzvjestajBrziPrometByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KarticeIzvjestajBrziPrometByteCompleted(Me, New KarticeIzvjestajBrziPrometByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards all eleven values to the overload that takes userState, with Nothing as
        ''' userState.
        ''' </summary>
        Public Overloads Sub KarticeIzvjestajBrziPrometByteAsync(FirmaID As String, nazivIzvjestaja As String, nizKonta_ObrJed_SIFRA As String, nizPartnera As String, Valuta As String, OdDatuma As Date, DoDatuma As Date, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Jezik As String, nizKontaPLU As String)
            Me.KarticeIzvjestajBrziPrometByteAsync(FirmaID, nazivIzvjestaja, nizKonta_ObrJed_SIFRA, nizPartnera, Valuta, OdDatuma, DoDatuma, IsPromet, SamoTekuciPeriod, Jezik, nizKontaPLU, Nothing)
        End Sub

    End Class

End Namespace
