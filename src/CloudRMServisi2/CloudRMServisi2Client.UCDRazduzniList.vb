' Exposes several CloudRMServisi2 operations through a WCF client, each in three forms: a blocking
' call, a Begin/End pair on the channel, and an event-based ...Async method. The event-based form
' hands ClientBase.InvokeAsync three delegates. An OnBegin method unpacks an Object array of
' arguments and starts the Begin call. An OnEnd method finishes the call and packs out-parameters
' and the return value into an Object array. An On...Completed method turns that array into a
' typed event. PopulateGridNivelacijeStaByte wraps its arguments in a ServisiRequest3 and splits a
' RobnoResponseByte into bytes, IsZip and Odgovor, while the other operations pass plain
' parameters straight to the channel.
Namespace CloudRMServisi2

    Partial Public Class CloudRMServisi2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2)
        Implements LineWin.CloudRMServisi2.ICloudRMServisi2

        ''' <summary>
        ''' Starts the inventory-grid request without blocking. InvokeAsync posts the completion
        ''' back on the synchronization context captured at call time, so a UI caller gets its
        ''' result on its own thread. The userState reaches the completion unchanged, which lets a
        ''' caller tell overlapping requests apart.
        ''' </summary>
        Public Overloads Sub PopulateGridInventureStaByteAsync(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal VS As Byte, ByVal userState As Object)
            ' Each of the three delegates is built on the first call only and then kept on the
            ' client instance, so later calls reuse the same delegate objects.
            If (Me.onBeginPopulateGridInventureStaByteDelegate Is Nothing) Then
                Me.onBeginPopulateGridInventureStaByteDelegate = AddressOf Me.OnBeginPopulateGridInventureStaByte
            End If
            If (Me.onEndPopulateGridInventureStaByteDelegate Is Nothing) Then
                Me.onEndPopulateGridInventureStaByteDelegate = AddressOf Me.OnEndPopulateGridInventureStaByte
            End If
            If (Me.onPopulateGridInventureStaByteCompletedDelegate Is Nothing) Then
                Me.onPopulateGridInventureStaByteCompletedDelegate = AddressOf Me.OnPopulateGridInventureStaByteCompleted
            End If
            ' The argument array order (FirmaID, ID_ili_Skladiste, VS) must match the indexes the
            ' OnBegin method reads back, so both sides have to change together.
            MyBase.InvokeAsync(Me.onBeginPopulateGridInventureStaByteDelegate, New Object() {FirmaID, ID_ili_Skladiste, VS}, Me.onEndPopulateGridInventureStaByteDelegate, Me.onPopulateGridInventureStaByteCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Contract-level member that takes the whole request wrapper; the channel serializes the
        ''' ServisiRequest3 and returns the deserialized RobnoResponseByte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Overloads Function PopulateGridNivelacijeStaByte(ByVal request As LineWin.CloudRMServisi2.ServisiRequest3) As LineWin.CloudRMServisi2.RobnoResponseByte Implements LineWin.CloudRMServisi2.ICloudRMServisi2.PopulateGridNivelacijeStaByte
            Return MyBase.Channel.PopulateGridNivelacijeStaByte(request)
        End Function

        ''' <summary>
        ''' Blocking convenience form: it copies the three arguments into a new ServisiRequest3,
        ''' makes the contract call, then returns the response's Bajtovi and hands IsZip and Odgovor
        ''' back through ByRef parameters. For example, a call with FirmaID "A", ID_ili_Skladiste 5
        ''' and VS 1 sends one request carrying exactly those three values.
        ''' </summary>
        Public Overloads Function PopulateGridNivelacijeStaByte(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal VS As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi2.ServisiRequest3 = New LineWin.CloudRMServisi2.ServisiRequest3()
            inValue.FirmaID = FirmaID
            inValue.ID_ili_Skladiste = ID_ili_Skladiste
            inValue.VS = VS
            ' Goes through the interface member, so this form and the wrapper form share one path
            ' to the channel.
            Dim retVal As LineWin.CloudRMServisi2.RobnoResponseByte = CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).PopulateGridNivelacijeStaByte(inValue)
            ' A failed remote call throws before this point, so the caller's IsZip and Odgovor
            ' variables keep whatever they held before the call.
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function

        ''' <summary>
        ''' Starts the wrapped call on the channel; the returned IAsyncResult must later be passed
        ''' to EndPopulateGridNivelacijeStaByte to collect the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPopulateGridNivelacijeStaByte(ByVal request As LineWin.CloudRMServisi2.ServisiRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginPopulateGridNivelacijeStaByte
            Return MyBase.Channel.BeginPopulateGridNivelacijeStaByte(request, callback, asyncState)
        End Function

        ''' <summary>
        ''' Builds the same ServisiRequest3 as the blocking form and then starts the call; callback
        ''' and asyncState pass through untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPopulateGridNivelacijeStaByte(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal VS As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi2.ServisiRequest3 = New LineWin.CloudRMServisi2.ServisiRequest3()
            inValue.FirmaID = FirmaID
            inValue.ID_ili_Skladiste = ID_ili_Skladiste
            inValue.VS = VS
            Return CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).BeginPopulateGridNivelacijeStaByte(inValue, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes a call started by either Begin overload. Errors from the remote call surface
        ''' here as exceptions, not at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPopulateGridNivelacijeStaByte(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi2.RobnoResponseByte Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndPopulateGridNivelacijeStaByte
            Return MyBase.Channel.EndPopulateGridNivelacijeStaByte(result)
        End Function

        ''' <summary>
        ''' Unpacks the response the same way the blocking form does, so async and blocking callers
        ''' see identical outputs for the same reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPopulateGridNivelacijeStaByte(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()

            Dim retVal As LineWin.CloudRMServisi2.RobnoResponseByte = CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).EndPopulateGridNivelacijeStaByte(result)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi

        End Function

        ''' <summary>
        ''' InvokeAsync calls this with the array built in PopulateGridNivelacijeStaByteAsync;
        ''' positions 0, 1 and 2 hold FirmaID, ID_ili_Skladiste and VS.
        ''' </summary>
        Private Function OnBeginPopulateGridNivelacijeStaByte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID_ili_Skladiste As Integer = CType(inValues(1),Integer)
            Dim VS As Byte = CType(inValues(2),Byte)
            Return Me.BeginPopulateGridNivelacijeStaByte(FirmaID, ID_ili_Skladiste, VS, callback, asyncState)
        End Function

        ''' <summary>
        ''' The out-variables start at their type defaults (False and Nothing) before End fills
        ''' them. The returned array puts IsZip at index 0, Odgovor at 1 and the byte array at 2,
        ''' and InvokeAsync passes that array on as the Results of the completion.
        ''' </summary>
        Private Function OnEndPopulateGridNivelacijeStaByte(ByVal result As System.IAsyncResult) As Object()
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndPopulateGridNivelacijeStaByte(result, IsZip, Odgovor)
            Return New Object() {IsZip, Odgovor, retVal}
        End Function

        ''' <summary>
        ''' Runs after InvokeAsync has finished the call.
        ''' PopulateGridNivelacijeStaByteCompletedEvent is the backing delegate that VB generates
        ''' for the event and is Nothing while no handler is attached. In that case the result is
        ''' simply dropped.
        ''' </summary>
        Private Sub OnPopulateGridNivelacijeStaByteCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridNivelacijeStaByteCompletedEvent) Is Nothing) Then
                ' A failed call still arrives here; the exception travels in e.Error and is handed
                ' to the event args instead of being thrown on this thread.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridNivelacijeStaByteCompleted(Me, New LineWin.CloudRMServisi2.PopulateGridNivelacijeStaByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without userState: it passes Nothing, so overlapping calls made through it
        ''' can't be told apart by state in the handler.
        ''' </summary>
        Public Overloads Sub PopulateGridNivelacijeStaByteAsync(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal VS As Byte)
            Me.PopulateGridNivelacijeStaByteAsync(FirmaID, ID_ili_Skladiste, VS, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based entry point. The three delegates are created on first use, and the arguments
        ''' are boxed into the array that OnBeginPopulateGridNivelacijeStaByte unpacks by position.
        ''' </summary>
        Public Overloads Sub PopulateGridNivelacijeStaByteAsync(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal VS As Byte, ByVal userState As Object)
            If (Me.onBeginPopulateGridNivelacijeStaByteDelegate Is Nothing) Then
                Me.onBeginPopulateGridNivelacijeStaByteDelegate = AddressOf Me.OnBeginPopulateGridNivelacijeStaByte
            End If
            If (Me.onEndPopulateGridNivelacijeStaByteDelegate Is Nothing) Then
                Me.onEndPopulateGridNivelacijeStaByteDelegate = AddressOf Me.OnEndPopulateGridNivelacijeStaByte
            End If
            If (Me.onPopulateGridNivelacijeStaByteCompletedDelegate Is Nothing) Then
                Me.onPopulateGridNivelacijeStaByteCompletedDelegate = AddressOf Me.OnPopulateGridNivelacijeStaByteCompleted
            End If
            ' Returns as soon as the Begin call is issued; the outcome arrives only through the
            ' PopulateGridNivelacijeStaByteCompleted event.
            MyBase.InvokeAsync(Me.onBeginPopulateGridNivelacijeStaByteDelegate, New Object() {FirmaID, ID_ili_Skladiste, VS}, Me.onEndPopulateGridNivelacijeStaByteDelegate, Me.onPopulateGridNivelacijeStaByteCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Passes the thirteen inputs plus isZip straight to the channel with no wrapper type.
        ''' Because isZip is ByRef, the value returned with the reply can replace the caller's
        ''' value.
        ''' </summary>
        Public Overloads Function NarudzbeDobavljaca_WizardStavkiByte(ByVal FirmaID As String, ByVal Dobavljac As String, ByVal Skladiste As Short, ByVal xNizProizvodjaca As String, ByVal xNizUvoznika As String, ByVal xNizGrupa As String, ByVal xNizMarke As String, ByVal xNizBrend As String, ByVal naDan As Date, ByVal juzer As String, ByVal myGNC As Short, ByVal myGK As Short, ByVal myGZ As Short, ByRef isZip As Boolean) As Byte() Implements LineWin.CloudRMServisi2.ICloudRMServisi2.NarudzbeDobavljaca_WizardStavkiByte
            Return MyBase.Channel.NarudzbeDobavljaca_WizardStavkiByte(FirmaID, Dobavljac, Skladiste, xNizProizvodjaca, xNizUvoznika, xNizGrupa, xNizMarke, xNizBrend, naDan, juzer, myGNC, myGK, myGZ, isZip)
        End Function

        ''' <summary>
        ''' The isZip given here is only the value sent; in the Begin/End pattern the value returned
        ''' by the service is delivered by EndNarudzbeDobavljaca_WizardStavkiByte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginNarudzbeDobavljaca_WizardStavkiByte(ByVal FirmaID As String, ByVal Dobavljac As String, ByVal Skladiste As Short, ByVal xNizProizvodjaca As String, ByVal xNizUvoznika As String, ByVal xNizGrupa As String, ByVal xNizMarke As String, ByVal xNizBrend As String, ByVal naDan As Date, ByVal juzer As String, ByVal myGNC As Short, ByVal myGK As Short, ByVal myGZ As Short, ByRef isZip As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginNarudzbeDobavljaca_WizardStavkiByte
            Return MyBase.Channel.BeginNarudzbeDobavljaca_WizardStavkiByte(FirmaID, Dobavljac, Skladiste, xNizProizvodjaca, xNizUvoznika, xNizGrupa, xNizMarke, xNizBrend, naDan, juzer, myGNC, myGK, myGZ, isZip, callback, asyncState)
        End Function

        ''' <summary>
        ''' isZip comes before the IAsyncResult in this signature, matching the contract's End
        ''' member; it receives the returned flag together with the byte array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndNarudzbeDobavljaca_WizardStavkiByte(ByRef isZip As Boolean, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndNarudzbeDobavljaca_WizardStavkiByte
            Return MyBase.Channel.EndNarudzbeDobavljaca_WizardStavkiByte(isZip, result)
        End Function

        ''' <summary>
        ''' Unpacks the fourteen values in the order NarudzbeDobavljaca_WizardStavkiByteAsync packed
        ''' them. Index 2 and indexes 10 to 12 are Short, index 8 is the Date naDan, and index 13 is
        ''' isZip.
        ''' </summary>
        Private Function OnBeginNarudzbeDobavljaca_WizardStavkiByte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Dobavljac As String = CType(inValues(1),String)
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim xNizProizvodjaca As String = CType(inValues(3),String)
            Dim xNizUvoznika As String = CType(inValues(4),String)
            Dim xNizGrupa As String = CType(inValues(5),String)
            Dim xNizMarke As String = CType(inValues(6),String)
            Dim xNizBrend As String = CType(inValues(7),String)
            Dim naDan As Date = CType(inValues(8),Date)
            Dim juzer As String = CType(inValues(9),String)
            Dim myGNC As Short = CType(inValues(10),Short)
            Dim myGK As Short = CType(inValues(11),Short)
            Dim myGZ As Short = CType(inValues(12),Short)
            ' This local copy of isZip only feeds the outgoing call. The flag returned by the
            ' service is collected later in OnEndNarudzbeDobavljaca_WizardStavkiByte, not through
            ' this variable.
            Dim isZip As Boolean = CType(inValues(13),Boolean)
            Return Me.BeginNarudzbeDobavljaca_WizardStavkiByte(FirmaID, Dobavljac, Skladiste, xNizProizvodjaca, xNizUvoznika, xNizGrupa, xNizMarke, xNizBrend, naDan, juzer, myGNC, myGK, myGZ, isZip, callback, asyncState)
        End Function

        ''' <summary>
        ''' The results array holds isZip at index 0 and the byte array at index 1. isZip starts as
        ''' False and is overwritten by End.
        ''' </summary>
        Private Function OnEndNarudzbeDobavljaca_WizardStavkiByte(ByVal result As System.IAsyncResult) As Object()
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim retVal() As Byte = Me.EndNarudzbeDobavljaca_WizardStavkiByte(isZip, result)
            Return New Object() {isZip, retVal}
        End Function

        ''' <summary>
        ''' Raises the typed event only when a handler is attached. The results, error, cancelled
        ''' flag and userState all come from the InvokeAsyncCompletedEventArgs that InvokeAsync
        ''' passes as state.
        ''' </summary>
        Private Sub OnNarudzbeDobavljaca_WizardStavkiByteCompleted(ByVal state As Object)
            If (Not (Me.NarudzbeDobavljaca_WizardStavkiByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent NarudzbeDobavljaca_WizardStavkiByteCompleted(Me, New LineWin.CloudRMServisi2.NarudzbeDobavljaca_WizardStavkiByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without userState that forwards every argument and Nothing as the state.
        ''' </summary>
        Public Overloads Sub NarudzbeDobavljaca_WizardStavkiByteAsync(ByVal FirmaID As String, ByVal Dobavljac As String, ByVal Skladiste As Short, ByVal xNizProizvodjaca As String, ByVal xNizUvoznika As String, ByVal xNizGrupa As String, ByVal xNizMarke As String, ByVal xNizBrend As String, ByVal naDan As Date, ByVal juzer As String, ByVal myGNC As Short, ByVal myGK As Short, ByVal myGZ As Short, ByVal isZip As Boolean)
            Me.NarudzbeDobavljaca_WizardStavkiByteAsync(FirmaID, Dobavljac, Skladiste, xNizProizvodjaca, xNizUvoznika, xNizGrupa, xNizMarke, xNizBrend, naDan, juzer, myGNC, myGK, myGZ, isZip, Nothing)
        End Sub

        ''' <summary>
        ''' The fourteen-value array must stay in the same order as the indexes read in
        ''' OnBeginNarudzbeDobavljaca_WizardStavkiByte; adding or reordering a parameter means
        ''' editing both places.
        ''' </summary>
        Public Overloads Sub NarudzbeDobavljaca_WizardStavkiByteAsync(ByVal FirmaID As String, ByVal Dobavljac As String, ByVal Skladiste As Short, ByVal xNizProizvodjaca As String, ByVal xNizUvoznika As String, ByVal xNizGrupa As String, ByVal xNizMarke As String, ByVal xNizBrend As String, ByVal naDan As Date, ByVal juzer As String, ByVal myGNC As Short, ByVal myGK As Short, ByVal myGZ As Short, ByVal isZip As Boolean, ByVal userState As Object)
            If (Me.onBeginNarudzbeDobavljaca_WizardStavkiByteDelegate Is Nothing) Then
                Me.onBeginNarudzbeDobavljaca_WizardStavkiByteDelegate = AddressOf Me.OnBeginNarudzbeDobavljaca_WizardStavkiByte
            End If
            If (Me.onEndNarudzbeDobavljaca_WizardStavkiByteDelegate Is Nothing) Then
                Me.onEndNarudzbeDobavljaca_WizardStavkiByteDelegate = AddressOf Me.OnEndNarudzbeDobavljaca_WizardStavkiByte
            End If
            If (Me.onNarudzbeDobavljaca_WizardStavkiByteCompletedDelegate Is Nothing) Then
                Me.onNarudzbeDobavljaca_WizardStavkiByteCompletedDelegate = AddressOf Me.OnNarudzbeDobavljaca_WizardStavkiByteCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginNarudzbeDobavljaca_WizardStavkiByteDelegate, New Object() {FirmaID, Dobavljac, Skladiste, xNizProizvodjaca, xNizUvoznika, xNizGrupa, xNizMarke, xNizBrend, naDan, juzer, myGNC, myGK, myGZ, isZip}, Me.onEndNarudzbeDobavljaca_WizardStavkiByteDelegate, Me.onNarudzbeDobavljaca_WizardStavkiByteCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call that returns the DataSet produced by the service for the given FirmaID and
        ''' Sifra; there are no out-parameters.
        ''' </summary>
        Public Function NarudzbeDobavljaca_DetaljiZamjenskog(ByVal FirmaID As String, ByVal Sifra As String) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.NarudzbeDobavljaca_DetaljiZamjenskog
            Return MyBase.Channel.NarudzbeDobavljaca_DetaljiZamjenskog(FirmaID, Sifra)
        End Function

        ''' <summary>
        ''' Starts the call on the channel; the IAsyncResult must be handed to
        ''' EndNarudzbeDobavljaca_DetaljiZamjenskog to obtain the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginNarudzbeDobavljaca_DetaljiZamjenskog(ByVal FirmaID As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginNarudzbeDobavljaca_DetaljiZamjenskog
            Return MyBase.Channel.BeginNarudzbeDobavljaca_DetaljiZamjenskog(FirmaID, Sifra, callback, asyncState)
        End Function

        ''' <summary>
        ''' Any remote failure of the call surfaces as an exception here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndNarudzbeDobavljaca_DetaljiZamjenskog(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndNarudzbeDobavljaca_DetaljiZamjenskog
            Return MyBase.Channel.EndNarudzbeDobavljaca_DetaljiZamjenskog(result)
        End Function

        ''' <summary>
        ''' Reads FirmaID from index 0 and Sifra from index 1 of the array built by
        ''' NarudzbeDobavljaca_DetaljiZamjenskogAsync.
        ''' </summary>
        Private Function OnBeginNarudzbeDobavljaca_DetaljiZamjenskog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Return Me.BeginNarudzbeDobavljaca_DetaljiZamjenskog(FirmaID, Sifra, callback, asyncState)
        End Function

        ''' <summary>
        ''' With no out-parameters, the results array has a single element, the DataSet, at index 0.
        ''' </summary>
        Private Function OnEndNarudzbeDobavljaca_DetaljiZamjenskog(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndNarudzbeDobavljaca_DetaljiZamjenskog(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Does nothing when no handler is attached; otherwise it forwards results, error,
        ''' cancellation and userState to the typed event.
        ''' </summary>
        Private Sub OnNarudzbeDobavljaca_DetaljiZamjenskogCompleted(ByVal state As Object)
            If (Not (Me.NarudzbeDobavljaca_DetaljiZamjenskogCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent NarudzbeDobavljaca_DetaljiZamjenskogCompleted(Me, New LineWin.CloudRMServisi2.NarudzbeDobavljaca_DetaljiZamjenskogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without userState; it passes Nothing as the state.
        ''' </summary>
        Public Overloads Sub NarudzbeDobavljaca_DetaljiZamjenskogAsync(ByVal FirmaID As String, ByVal Sifra As String)
            Me.NarudzbeDobavljaca_DetaljiZamjenskogAsync(FirmaID, Sifra, Nothing)
        End Sub

        ''' <summary>
        ''' Creates the three delegates on first use and starts the call; completion arrives only
        ''' through NarudzbeDobavljaca_DetaljiZamjenskogCompleted.
        ''' </summary>
        Public Overloads Sub NarudzbeDobavljaca_DetaljiZamjenskogAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal userState As Object)
            If (Me.onBeginNarudzbeDobavljaca_DetaljiZamjenskogDelegate Is Nothing) Then
                Me.onBeginNarudzbeDobavljaca_DetaljiZamjenskogDelegate = AddressOf Me.OnBeginNarudzbeDobavljaca_DetaljiZamjenskog
            End If
            If (Me.onEndNarudzbeDobavljaca_DetaljiZamjenskogDelegate Is Nothing) Then
                Me.onEndNarudzbeDobavljaca_DetaljiZamjenskogDelegate = AddressOf Me.OnEndNarudzbeDobavljaca_DetaljiZamjenskog
            End If
            If (Me.onNarudzbeDobavljaca_DetaljiZamjenskogCompletedDelegate Is Nothing) Then
                Me.onNarudzbeDobavljaca_DetaljiZamjenskogCompletedDelegate = AddressOf Me.OnNarudzbeDobavljaca_DetaljiZamjenskogCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginNarudzbeDobavljaca_DetaljiZamjenskogDelegate, New Object() {FirmaID, Sifra}, Me.onEndNarudzbeDobavljaca_DetaljiZamjenskogDelegate, Me.onNarudzbeDobavljaca_DetaljiZamjenskogCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' sMessage is ByRef: its value goes out with the request, and the message returned by the
        ''' service replaces it next to the returned DataSet.
        ''' </summary>
        Public Function Report_UCD_RazduzniList(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Report_UCD_RazduzniList
            Return MyBase.Channel.Report_UCD_RazduzniList(FirmaID, ID, sMessage)
        End Function

        ''' <summary>
        ''' Only the outgoing sMessage matters at Begin; the returned message is delivered by
        ''' EndReport_UCD_RazduzniList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReport_UCD_RazduzniList(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginReport_UCD_RazduzniList
            Return MyBase.Channel.BeginReport_UCD_RazduzniList(FirmaID, ID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Fills sMessage with the message from the reply and returns the DataSet; remote errors
        ''' are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndReport_UCD_RazduzniList(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndReport_UCD_RazduzniList
            Return MyBase.Channel.EndReport_UCD_RazduzniList(sMessage, result)
        End Function

        ''' <summary>
        ''' Unpacks FirmaID, ID and the outgoing sMessage from indexes 0, 1 and 2.
        ''' </summary>
        Private Function OnBeginReport_UCD_RazduzniList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginReport_UCD_RazduzniList(FirmaID, ID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' sMessage starts as Nothing and is filled by End. The results array holds the message at
        ''' index 0 and the DataSet at index 1, which is the order the event args receive.
        ''' </summary>
        Private Function OnEndReport_UCD_RazduzniList(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_UCD_RazduzniList(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Raises Report_UCD_RazduzniListCompleted only when a handler is attached; otherwise the
        ''' finished result is discarded.
        ''' </summary>
        Private Sub OnReport_UCD_RazduzniListCompleted(ByVal state As Object)
            If (Not (Me.Report_UCD_RazduzniListCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_UCD_RazduzniListCompleted(Me, New LineWin.CloudRMServisi2.Report_UCD_RazduzniListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without userState; sMessage is taken by value because the returned message
        ''' comes back through the event results, not through this parameter.
        ''' </summary>
        Public Overloads Sub Report_UCD_RazduzniListAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String)
            Me.Report_UCD_RazduzniListAsync(FirmaID, ID, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' Boxes FirmaID, ID and sMessage in the order OnBeginReport_UCD_RazduzniList reads them,
        ''' and creates the three delegates on the first call.
        ''' </summary>
        Public Overloads Sub Report_UCD_RazduzniListAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_UCD_RazduzniListDelegate Is Nothing) Then
                Me.onBeginReport_UCD_RazduzniListDelegate = AddressOf Me.OnBeginReport_UCD_RazduzniList
            End If
            If (Me.onEndReport_UCD_RazduzniListDelegate Is Nothing) Then
                Me.onEndReport_UCD_RazduzniListDelegate = AddressOf Me.OnEndReport_UCD_RazduzniList
            End If
            If (Me.onReport_UCD_RazduzniListCompletedDelegate Is Nothing) Then
                Me.onReport_UCD_RazduzniListCompletedDelegate = AddressOf Me.OnReport_UCD_RazduzniListCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginReport_UCD_RazduzniListDelegate, New Object() {FirmaID, ID, sMessage}, Me.onEndReport_UCD_RazduzniListDelegate, Me.onReport_UCD_RazduzniListCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking form with the same shape as Report_UCD_RazduzniList: it sends FirmaID, ID and
        ''' sMessage, and returns a DataSet plus the message from the reply in sMessage.
        ''' </summary>
        Public Function Report_UCD_RazduzniListDodatni(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Report_UCD_RazduzniListDodatni
            Return MyBase.Channel.Report_UCD_RazduzniListDodatni(FirmaID, ID, sMessage)
        End Function

        ''' <summary>
        ''' Starts the call; the returned message isn't available until
        ''' EndReport_UCD_RazduzniListDodatni is called with this IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReport_UCD_RazduzniListDodatni(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginReport_UCD_RazduzniListDodatni
            Return MyBase.Channel.BeginReport_UCD_RazduzniListDodatni(FirmaID, ID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' sMessage comes first, before the IAsyncResult, and receives the message returned with
        ''' the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndReport_UCD_RazduzniListDodatni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndReport_UCD_RazduzniListDodatni
            Return MyBase.Channel.EndReport_UCD_RazduzniListDodatni(sMessage, result)
        End Function

        ''' <summary>
        ''' Indexes 0 to 2 hold FirmaID, ID and sMessage as packed by
        ''' Report_UCD_RazduzniListDodatniAsync.
        ''' </summary>
        Private Function OnBeginReport_UCD_RazduzniListDodatni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginReport_UCD_RazduzniListDodatni(FirmaID, ID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns {sMessage, DataSet}, with sMessage starting at Nothing until End fills it.
        ''' </summary>
        Private Function OnEndReport_UCD_RazduzniListDodatni(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_UCD_RazduzniListDodatni(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Forwards the InvokeAsync outcome to Report_UCD_RazduzniListDodatniCompleted when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnReport_UCD_RazduzniListDodatniCompleted(ByVal state As Object)
            If (Not (Me.Report_UCD_RazduzniListDodatniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_UCD_RazduzniListDodatniCompleted(Me, New LineWin.CloudRMServisi2.Report_UCD_RazduzniListDodatniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without userState; it forwards the arguments with Nothing as the state.
        ''' </summary>
        Public Overloads Sub Report_UCD_RazduzniListDodatniAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String)
            Me.Report_UCD_RazduzniListDodatniAsync(FirmaID, ID, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' Creates the delegates on first use, then starts the call through InvokeAsync with the
        ''' three boxed arguments.
        ''' </summary>
        Public Overloads Sub Report_UCD_RazduzniListDodatniAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_UCD_RazduzniListDodatniDelegate Is Nothing) Then
                Me.onBeginReport_UCD_RazduzniListDodatniDelegate = AddressOf Me.OnBeginReport_UCD_RazduzniListDodatni
            End If
            If (Me.onEndReport_UCD_RazduzniListDodatniDelegate Is Nothing) Then
                Me.onEndReport_UCD_RazduzniListDodatniDelegate = AddressOf Me.OnEndReport_UCD_RazduzniListDodatni
            End If
            If (Me.onReport_UCD_RazduzniListDodatniCompletedDelegate Is Nothing) Then
                Me.onReport_UCD_RazduzniListDodatniCompletedDelegate = AddressOf Me.OnReport_UCD_RazduzniListDodatniCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginReport_UCD_RazduzniListDodatniDelegate, New Object() {FirmaID, ID, sMessage}, Me.onEndReport_UCD_RazduzniListDodatniDelegate, Me.onReport_UCD_RazduzniListDodatniCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking form: sends FirmaID, ID and sMessage, and returns the DataSet, with the reply's
        ''' message written back into sMessage.
        ''' </summary>
        Public Function Report_UCD_EvidencijaMaterijala(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Report_UCD_EvidencijaMaterijala
            Return MyBase.Channel.Report_UCD_EvidencijaMaterijala(FirmaID, ID, sMessage)
        End Function

        ''' <summary>
        ''' Starts the call on the channel; pair it with EndReport_UCD_EvidencijaMaterijala to get
        ''' the DataSet and the returned message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginReport_UCD_EvidencijaMaterijala(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginReport_UCD_EvidencijaMaterijala
            Return MyBase.Channel.BeginReport_UCD_EvidencijaMaterijala(FirmaID, ID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Remote failures surface here; on success sMessage holds the message returned with the
        ''' DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndReport_UCD_EvidencijaMaterijala(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndReport_UCD_EvidencijaMaterijala
            Return MyBase.Channel.EndReport_UCD_EvidencijaMaterijala(sMessage, result)
        End Function

        ''' <summary>
        ''' Reads FirmaID, ID and sMessage from indexes 0, 1 and 2 of the array passed to
        ''' InvokeAsync.
        ''' </summary>
        Private Function OnBeginReport_UCD_EvidencijaMaterijala(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginReport_UCD_EvidencijaMaterijala(FirmaID, ID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' sMessage starts as Nothing and is set by End; the results array is {sMessage, DataSet}
        ''' in that order.
        ''' </summary>
        Private Function OnEndReport_UCD_EvidencijaMaterijala(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_UCD_EvidencijaMaterijala(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Skips the event when no handler is attached; otherwise it wraps the results, error,
        ''' cancelled flag and userState in the typed event args.
        ''' </summary>
        Private Sub OnReport_UCD_EvidencijaMaterijalaCompleted(ByVal state As Object)
            If (Not (Me.Report_UCD_EvidencijaMaterijalaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_UCD_EvidencijaMaterijalaCompleted(Me, New LineWin.CloudRMServisi2.Report_UCD_EvidencijaMaterijalaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without userState; it delegates to the four-argument form with Nothing as the
        ''' state.
        ''' </summary>
        Public Overloads Sub Report_UCD_EvidencijaMaterijalaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String)
            Me.Report_UCD_EvidencijaMaterijalaAsync(FirmaID, ID, sMessage, Nothing)
        End Sub

    End Class

End Namespace
