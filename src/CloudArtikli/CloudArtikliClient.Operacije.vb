' Forwards each operation of the ICloudArtikli WCF contract to the channel held by ClientBase. The
' event-based form runs one fixed chain per operation: XxxAsync caches three delegates and hands
' an Object array of arguments to InvokeAsync; OnBeginXxx reads that array back by position and
' calls BeginXxx; OnEndXxx calls EndXxx and packs out values, then the return value, into a
' results array; OnXxxCompleted raises XxxCompleted on the context InvokeAsync captured. Array
' positions are the only link between packing and unpacking, so both sides must change together.
' In/out parameters send the caller's value, and the service's value comes back only through End
' or the event's results.
Namespace CloudArtikli

    ''' <summary>
    ''' WCF client for the ICloudArtikli contract. Each operation comes in three forms: a blocking
    ''' call, a Begin/End pair, and an XxxAsync method with a matching XxxCompleted event. All of
    ''' them go through MyBase.Channel, which is created and opened on first use. Once that channel
    ''' is in the Faulted state, calls on this instance keep failing until a new client is created.
    ''' The debugger steps over the members of this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class CloudArtikliClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli)
        Implements LineWin.CloudArtikli.ICloudArtikli

        ''' <summary>
        ''' Each operation has three delegates here: a Begin adapter, an End adapter and the
        ''' completion callback. They stay Nothing until the first XxxAsync call for that operation.
        ''' </summary>
        Private onBeginOsvjeziStatusAktivnouArtiklimaDelegate As BeginOperationDelegate

        ''' <summary>
        ''' Holds the End adapter for OsvjeziStatusAktivnouArtiklima once the first Async call sets
        ''' it. That adapter returns Nothing, so this operation never produces a results array, and
        ''' its completed event carries only Error, Cancelled and UserState.
        ''' </summary>
        Private onEndOsvjeziStatusAktivnouArtiklimaDelegate As EndOperationDelegate

        ''' <summary>
        ''' The check-then-assign that fills this field in the Async method is not synchronized. If
        ''' two threads race there, each creates a delegate bound to the same method on this
        ''' instance, and whichever is stored last is kept; either one routes the completion to the
        ''' same place.
        ''' </summary>
        Private onOsvjeziStatusAktivnouArtiklimaCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The adapter stored here goes through the unwrapped BeginSnimi_Artikal overload, so the
        ''' SifReq3 wrapper is only built when an async save actually starts, not when the field is
        ''' assigned.
        ''' </summary>
        Private onBeginSnimi_ArtikalDelegate As BeginOperationDelegate

        Private onEndSnimi_ArtikalDelegate As EndOperationDelegate

        Private onSnimi_ArtikalCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginBrisi_ArtikalDelegate As BeginOperationDelegate

        Private onEndBrisi_ArtikalDelegate As EndOperationDelegate

        Private onBrisi_ArtikalCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginDeleteImageDelegate As BeginOperationDelegate

        Private onEndDeleteImageDelegate As EndOperationDelegate

        Private onDeleteImageCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginOsvjeziSlikeLokalnoDelegate As BeginOperationDelegate

        Private onEndOsvjeziSlikeLokalnoDelegate As EndOperationDelegate

        Private onOsvjeziSlikeLokalnoCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginDodajArtikalNaSkladisteDelegate As BeginOperationDelegate

        Private onEndDodajArtikalNaSkladisteDelegate As EndOperationDelegate

        Private onDodajArtikalNaSkladisteCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPromjenaSifreArtiklaDelegate As BeginOperationDelegate

        Private onEndPromjenaSifreArtiklaDelegate As EndOperationDelegate

        Private onPromjenaSifreArtiklaCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginBrisi_BarKodDelegate As BeginOperationDelegate

        Private onEndBrisi_BarKodDelegate As EndOperationDelegate

        Private onBrisi_BarKodCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginBrisi_Barkod_SviZaArtikalDelegate As BeginOperationDelegate

        Private onEndBrisi_Barkod_SviZaArtikalDelegate As EndOperationDelegate

        Private onBrisi_Barkod_SviZaArtikalCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSnimi_BarKodDelegate As BeginOperationDelegate

        Private onEndSnimi_BarKodDelegate As EndOperationDelegate

        Private onSnimi_BarKodCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSnimi_CijenaDelegate As BeginOperationDelegate

        Private onEndSnimi_CijenaDelegate As EndOperationDelegate

        Private onSnimi_CijenaCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginOsvjeziStatusAktivnoDelegate As BeginOperationDelegate

        Private onEndOsvjeziStatusAktivnoDelegate As EndOperationDelegate

        Private onOsvjeziStatusAktivnoCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVratiArtikalCjenovnikuDelegate As BeginOperationDelegate

        Private onEndVratiArtikalCjenovnikuDelegate As EndOperationDelegate

        Private onVratiArtikalCjenovnikuCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVratiArtikalCjenovnikuSaCijenamaDelegate As BeginOperationDelegate

        ''' <summary>
        ''' One of four End adapters in this class that return Nothing. The others serve
        ''' OsvjeziStatusAktivnouArtiklima, DeleteImage and Artikli_OsvjeziZamjenskiGS, and all four
        ''' completed events use plain AsyncCompletedEventArgs.
        ''' </summary>
        Private onEndVratiArtikalCjenovnikuSaCijenamaDelegate As EndOperationDelegate

        Private onVratiArtikalCjenovnikuSaCijenamaCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginBrisiArtikalIzCjenovnikaDelegate As BeginOperationDelegate

        Private onEndBrisiArtikalIzCjenovnikaDelegate As EndOperationDelegate

        Private onBrisiArtikalIzCjenovnikaCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginBrisi_SkladDelegate As BeginOperationDelegate

        Private onEndBrisi_SkladDelegate As EndOperationDelegate

        Private onBrisi_SkladCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginBrisi_SkladAkcijaDelegate As BeginOperationDelegate

        Private onEndBrisi_SkladAkcijaDelegate As EndOperationDelegate

        Private onBrisi_SkladAkcijaCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSnimi_SkladDelegate As BeginOperationDelegate

        Private onEndSnimi_SkladDelegate As EndOperationDelegate

        Private onSnimi_SkladCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSnimi_SkladAkcijaDelegate As BeginOperationDelegate

        Private onEndSnimi_SkladAkcijaDelegate As EndOperationDelegate

        Private onSnimi_SkladAkcijaCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSnimi_ArtikliGrupeDelegate As BeginOperationDelegate

        Private onEndSnimi_ArtikliGrupeDelegate As EndOperationDelegate

        Private onSnimi_ArtikliGrupeCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginBrisi_ArtikliGrupeDelegate As BeginOperationDelegate

        Private onEndBrisi_ArtikliGrupeDelegate As EndOperationDelegate

        Private onBrisi_ArtikliGrupeCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginOsvjeziPravaNaSkladistuDelegate As BeginOperationDelegate

        Private onEndOsvjeziPravaNaSkladistuDelegate As EndOperationDelegate

        Private onOsvjeziPravaNaSkladistuCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginDodajMeneNaSvaSkladistaDelegate As BeginOperationDelegate

        Private onEndDodajMeneNaSvaSkladistaDelegate As EndOperationDelegate

        Private onDodajMeneNaSvaSkladistaCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPopulateGridPravaDelegate As BeginOperationDelegate

        Private onEndPopulateGridPravaDelegate As EndOperationDelegate

        Private onPopulateGridPravaCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginArtikli_DajSljedeciBrojDelegate As BeginOperationDelegate

        Private onEndArtikli_DajSljedeciBrojDelegate As EndOperationDelegate

        Private onArtikli_DajSljedeciBrojCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginArtikli_OsvjeziZamjenskiGSDelegate As BeginOperationDelegate

        Private onEndArtikli_OsvjeziZamjenskiGSDelegate As EndOperationDelegate

        Private onArtikli_OsvjeziZamjenskiGSCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginImportArtikalaDBFDelegate As BeginOperationDelegate

        Private onEndImportArtikalaDBFDelegate As EndOperationDelegate

        Private onImportArtikalaDBFCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_Artikal_JournalDelegate As BeginOperationDelegate

        Private onEndCRM_Artikal_JournalDelegate As EndOperationDelegate

        Private onCRM_Artikal_JournalCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_VrstaDokumenta_JournalDelegate As BeginOperationDelegate

        Private onEndCRM_VrstaDokumenta_JournalDelegate As EndOperationDelegate

        Private onCRM_VrstaDokumenta_JournalCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Reads the endpoint for ICloudArtikli from the application configuration. ClientBase
        ''' throws if the configuration holds no endpoint, or more than one, for this contract.
        ''' </summary>
        Public Sub New()
            ' The configuration is read while this object is constructed. A missing or duplicate
            ' endpoint therefore fails here, before any operation is called, rather than on the
            ' first request.
            MyBase.New
        End Sub

        ''' <summary>
        ''' endpointConfigurationName picks a named endpoint element from the configuration. A name
        ''' that is not present throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Binding and behaviours come from the named configuration, but requests go to
        ''' remoteAddress instead of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' remoteAddress is turned into an endpoint address from this string. A string that is
            ' not a valid absolute URI makes the constructor throw, so a bad address is reported
            ' here and not on the first call.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the overload above, but takes an EndpointAddress, so identity and headers set on
        ''' it are used.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Uses no configuration at all. Binding and address are used exactly as passed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Because no configuration is read, settings such as maximum received message size
            ' must already be set on the binding object passed in. They then limit every DataSet
            ' and DataTable this client sends or receives.
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Raised when OsvjeziStatusAktivnouArtiklimaAsync finishes. The operation has no result,
        ''' so only Error, Cancelled and UserState are set.
        ''' </summary>
        Public Event OsvjeziStatusAktivnouArtiklimaCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        ''' <summary>
        ''' The arguments wrap the array from OnEndSnimi_Artikal. Check e.Error before reading
        ''' results, because a failed call produces no reply values.
        ''' </summary>
        Public Event Snimi_ArtikalCompleted As System.EventHandler(Of Snimi_ArtikalCompletedEventArgs)

        ''' <summary>
        ''' Its arguments are built from a one-element results array holding the String reply of
        ''' Brisi_Artikal. After a failed call there is no array, so read e.Error first.
        ''' </summary>
        Public Event Brisi_ArtikalCompleted As System.EventHandler(Of Brisi_ArtikalCompletedEventArgs)

        ''' <summary>
        ''' The operation has no result, so the arguments carry only Error, Cancelled and UserState.
        ''' </summary>
        Public Event DeleteImageCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        ''' <summary>
        ''' The arguments wrap {sMessage, bytes} from OnEndOsvjeziSlikeLokalno. This is the only way
        ''' the async form returns the message.
        ''' </summary>
        Public Event OsvjeziSlikeLokalnoCompleted As System.EventHandler(Of OsvjeziSlikeLokalnoCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of
        ''' DodajArtikalNaSkladiste. A failed call leaves no array and sets e.Error instead.
        ''' </summary>
        Public Event DodajArtikalNaSkladisteCompleted As System.EventHandler(Of DodajArtikalNaSkladisteCompletedEventArgs)

        ''' <summary>
        ''' Built from a two-element results array: the reply's sMessage at index 0 and the Integer
        ''' result at index 1. The caller's own sMessage variable is not touched on this path.
        ''' </summary>
        Public Event PromjenaSifreArtiklaCompleted As System.EventHandler(Of PromjenaSifreArtiklaCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply to the barcode delete.
        ''' It is raised at most once for each Brisi_BarKodAsync call, and only while someone is
        ''' subscribed.
        ''' </summary>
        Public Event Brisi_BarKodCompleted As System.EventHandler(Of Brisi_BarKodCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of
        ''' Brisi_Barkod_SviZaArtikal. A failure sets e.Error and there are no results.
        ''' </summary>
        Public Event Brisi_Barkod_SviZaArtikalCompleted As System.EventHandler(Of Brisi_Barkod_SviZaArtikalCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of Snimi_BarKod. There
        ''' are no out values for this operation.
        ''' </summary>
        Public Event Snimi_BarKodCompleted As System.EventHandler(Of Snimi_BarKodCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of Snimi_Cijena.
        ''' </summary>
        Public Event Snimi_CijenaCompleted As System.EventHandler(Of Snimi_CijenaCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of OsvjeziStatusAktivno.
        ''' It is not the same event as OsvjeziStatusAktivnouArtiklimaCompleted, which has no
        ''' result.
        ''' </summary>
        Public Event OsvjeziStatusAktivnoCompleted As System.EventHandler(Of OsvjeziStatusAktivnoCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of
        ''' VratiArtikalCjenovniku. Compare VratiArtikalCjenovnikuSaCijenamaCompleted, which has no
        ''' results at all.
        ''' </summary>
        Public Event VratiArtikalCjenovnikuCompleted As System.EventHandler(Of VratiArtikalCjenovnikuCompletedEventArgs)

        ''' <summary>
        ''' This operation has no result either, so plain AsyncCompletedEventArgs are used.
        ''' </summary>
        Public Event VratiArtikalCjenovnikuSaCijenamaCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of
        ''' BrisiArtikalIzCjenovnika.
        ''' </summary>
        Public Event BrisiArtikalIzCjenovnikaCompleted As System.EventHandler(Of BrisiArtikalIzCjenovnikaCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of Brisi_Sklad.
        ''' </summary>
        Public Event Brisi_SkladCompleted As System.EventHandler(Of Brisi_SkladCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of Brisi_SkladAkcija.
        ''' </summary>
        Public Event Brisi_SkladAkcijaCompleted As System.EventHandler(Of Brisi_SkladAkcijaCompletedEventArgs)

        ''' <summary>
        ''' Built from a two-element results array: sMessage at index 0, then the Short result at
        ''' index 1, still boxed as Short. Unboxing it with DirectCast to Integer would throw.
        ''' </summary>
        Public Event Snimi_SkladCompleted As System.EventHandler(Of Snimi_SkladCompletedEventArgs)

        ''' <summary>
        ''' Built from a two-element results array: sMsg at index 0, then the Integer result at
        ''' index 1. The layout is the same as Snimi_SkladCompleted except for the result type.
        ''' </summary>
        Public Event Snimi_SkladAkcijaCompleted As System.EventHandler(Of Snimi_SkladAkcijaCompletedEventArgs)

        ''' <summary>
        ''' Built from a three-element results array: tmpID at index 0, errMsg at index 1 and the
        ''' Integer result at index 2. This is the only event here with two out values ahead of the
        ''' result.
        ''' </summary>
        Public Event Snimi_ArtikliGrupeCompleted As System.EventHandler(Of Snimi_ArtikliGrupeCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of Brisi_ArtikliGrupe.
        ''' </summary>
        Public Event Brisi_ArtikliGrupeCompleted As System.EventHandler(Of Brisi_ArtikliGrupeCompletedEventArgs)

        ''' <summary>
        ''' The arguments wrap the single String returned by OsvjeziPravaNaSkladistu.
        ''' </summary>
        Public Event OsvjeziPravaNaSkladistuCompleted As System.EventHandler(Of OsvjeziPravaNaSkladistuCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of
        ''' DodajMeneNaSvaSkladista.
        ''' </summary>
        Public Event DodajMeneNaSvaSkladistaCompleted As System.EventHandler(Of DodajMeneNaSvaSkladistaCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the DataSet returned by
        ''' PopulateGridPrava. No message comes back for this operation.
        ''' </summary>
        Public Event PopulateGridPravaCompleted As System.EventHandler(Of PopulateGridPravaCompletedEventArgs)

        ''' <summary>
        ''' The arguments wrap a boxed Long; read it as Long.
        ''' </summary>
        Public Event Artikli_DajSljedeciBrojCompleted As System.EventHandler(Of Artikli_DajSljedeciBrojCompletedEventArgs)

        ''' <summary>
        ''' No result, so only Error, Cancelled and UserState are set.
        ''' </summary>
        Public Event Artikli_OsvjeziZamjenskiGSCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        ''' <summary>
        ''' Built from a one-element results array holding the String reply of ImportArtikalaDBF. An
        ''' error from sending a large DataSet also arrives here, as e.Error.
        ''' </summary>
        Public Event ImportArtikalaDBFCompleted As System.EventHandler(Of ImportArtikalaDBFCompletedEventArgs)

        ''' <summary>
        ''' Built from a two-element results array: the reply's sMessage at index 0 and the DataSet
        ''' at index 1.
        ''' </summary>
        Public Event CRM_Artikal_JournalCompleted As System.EventHandler(Of CRM_Artikal_JournalCompletedEventArgs)

        ''' <summary>
        ''' Built from a two-element results array with the same layout as
        ''' CRM_Artikal_JournalCompleted: sMessage at index 0 and the DataSet at index 1.
        ''' </summary>
        Public Event CRM_VrstaDokumenta_JournalCompleted As System.EventHandler(Of CRM_VrstaDokumenta_JournalCompletedEventArgs)

        ''' <summary>
        ''' There is no return value, so the only sign of failure is an exception from this call.
        ''' </summary>
        Public Sub OsvjeziStatusAktivnouArtiklima(ByVal FirmaID As String, ByVal zaSifru As String) Implements LineWin.CloudArtikli.ICloudArtikli.OsvjeziStatusAktivnouArtiklima
            ' Reaching MyBase.Channel creates the channel if needed. The calling thread then waits
            ' for the reply or a fault, so a call made from a form's thread holds that thread for
            ' the whole round trip.
            MyBase.Channel.OsvjeziStatusAktivnouArtiklima(FirmaID, zaSifru)
        End Sub

        ''' <summary>
        ''' Starts the call and returns without waiting. Pass the returned IAsyncResult to
        ''' EndOsvjeziStatusAktivnouArtiklima exactly once; the callback receives the same
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginOsvjeziStatusAktivnouArtiklima(ByVal FirmaID As String, ByVal zaSifru As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginOsvjeziStatusAktivnouArtiklima
            ' The callback runs on whatever thread completes the request, not on the caller's
            ' context. Unlike the Async form, nothing is marshalled here, so code in the callback
            ' that touches controls must marshal itself.
            Return MyBase.Channel.BeginOsvjeziStatusAktivnouArtiklima(FirmaID, zaSifru, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks until the call finishes and rethrows any error it produced, even though there is
        ''' no return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Sub EndOsvjeziStatusAktivnouArtiklima(ByVal result As System.IAsyncResult) Implements LineWin.CloudArtikli.ICloudArtikli.EndOsvjeziStatusAktivnouArtiklima
            ' Blocks only if the request is still running. Called from the callback passed to
            ' Begin it returns at once; called right after Begin it waits for the reply.
            MyBase.Channel.EndOsvjeziStatusAktivnouArtiklima(result)
        End Sub

        ''' <summary>
        ''' Index 0 is FirmaID and 1 zaSifru, matching the array in
        ''' OsvjeziStatusAktivnouArtiklimaAsync.
        ''' </summary>
        Private Function OnBeginOsvjeziStatusAktivnouArtiklima(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType converts rather than strictly unboxing. A non-String element, for example a
            ' boxed Integer 5, would become the text "5" here instead of failing, so a mistake in
            ' the packing order can pass unnoticed.
            Dim FirmaID As String = CType(inValues(0), String)
            Dim zaSifru As String = CType(inValues(1), String)
            ' asyncState comes from InvokeAsync, not from the caller, and must reach Begin
            ' unchanged, because InvokeAsync reads it back from the IAsyncResult when the call
            ' completes.
            Return Me.BeginOsvjeziStatusAktivnouArtiklima(FirmaID, zaSifru, callback, asyncState)
        End Function

        ''' <summary>
        ''' The operation has no results, so Nothing is returned instead of an array. This is safe
        ''' because OnOsvjeziStatusAktivnouArtiklimaCompleted never reads e.Results.
        ''' </summary>
        Private Function OnEndOsvjeziStatusAktivnouArtiklima(ByVal result As System.IAsyncResult) As Object()
            ' End must still run even though nothing is returned, because this is where a fault
            ' from the service is thrown. InvokeAsync catches that exception and hands it to the
            ' completion as e.Error.
            Me.EndOsvjeziStatusAktivnouArtiklima(result)
            Return Nothing
        End Function

        ''' <summary>
        ''' InvokeAsync posts this to the synchronization context captured when
        ''' OsvjeziStatusAktivnouArtiklimaAsync was called. For a call made from a form that is the
        ''' UI thread, so handlers may touch controls. Checking the hidden event field skips
        ''' building arguments when nobody has subscribed.
        ''' </summary>
        Private Sub OnOsvjeziStatusAktivnouArtiklimaCompleted(ByVal state As Object)
            ' With no subscriber nothing is raised, so an error from the call is not reported
            ' anywhere. Subscribe before calling the Async method to see every completion.
            If (Not (Me.OsvjeziStatusAktivnouArtiklimaCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs that InvokeAsync hands to this
                ' callback; the cast only unwraps it.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                ' Only Error, Cancelled and UserState are passed on, because there is nothing else
                ' to report.
                RaiseEvent OsvjeziStatusAktivnouArtiklimaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' userState is Nothing here, so handlers cannot tell overlapping calls of this operation
        ''' apart by e.UserState. Use the overload below when that matters.
        ''' </summary>
        Public Overloads Sub OsvjeziStatusAktivnouArtiklimaAsync(ByVal FirmaID As String, ByVal zaSifru As String)
            Me.OsvjeziStatusAktivnouArtiklimaAsync(FirmaID, zaSifru, Nothing)
        End Sub

        ''' <summary>
        ''' Each call starts its own request without waiting for earlier ones, so two overlapping
        ''' calls can complete in either order. Handlers see one event per call and can tell them
        ''' apart only by e.UserState.
        ''' </summary>
        Public Overloads Sub OsvjeziStatusAktivnouArtiklimaAsync(ByVal FirmaID As String, ByVal zaSifru As String, ByVal userState As Object)
            ' The three delegates are created on the first call and kept on this instance. Later
            ' calls reuse them instead of allocating new ones.
            If (Me.onBeginOsvjeziStatusAktivnouArtiklimaDelegate Is Nothing) Then
                ' AddressOf binds to this instance, so the cached delegate always works against
                ' this client's channel and its handlers.
                Me.onBeginOsvjeziStatusAktivnouArtiklimaDelegate = AddressOf Me.OnBeginOsvjeziStatusAktivnouArtiklima
            End If
            If (Me.onEndOsvjeziStatusAktivnouArtiklimaDelegate Is Nothing) Then
                Me.onEndOsvjeziStatusAktivnouArtiklimaDelegate = AddressOf Me.OnEndOsvjeziStatusAktivnouArtiklima
            End If
            If (Me.onOsvjeziStatusAktivnouArtiklimaCompletedDelegate Is Nothing) Then
                Me.onOsvjeziStatusAktivnouArtiklimaCompletedDelegate = AddressOf Me.OnOsvjeziStatusAktivnouArtiklimaCompleted
            End If
            ' This returns at once, and the request runs in the background. Errors from the call
            ' reach the handler as e.Error; they are not thrown to the caller of this method.
            MyBase.InvokeAsync(Me.onBeginOsvjeziStatusAktivnouArtiklimaDelegate, New Object() {FirmaID, zaSifru}, Me.onEndOsvjeziStatusAktivnouArtiklimaDelegate, Me.onOsvjeziStatusAktivnouArtiklimaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' This form takes and returns the message wrappers themselves. The unwrapped overload
        ''' below sends the same request and only reshapes the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Snimi_Artikal(ByVal request As SifReq3) As SifResp3Str Implements LineWin.CloudArtikli.ICloudArtikli.Snimi_Artikal
            ' The reply wrapper is returned whole. Nothing here inspects Sifra or sMessage, so any
            ' error text the service puts in the reply is left for the caller to check.
            Return MyBase.Channel.Snimi_Artikal(request)
        End Function

        ''' <summary>
        ''' This overload hides the message wrappers. It packs FirmaID, isNew and DSS into a SifReq3
        ''' and sends it. The SifResp3Str reply is then split into the return value (Sifra) and the
        ''' two out parameters. noviPLU and sMessage are assigned on every successful return; a
        ''' failed call throws and leaves them unassigned.
        ''' </summary>
        Public Function Snimi_Artikal(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, <System.Runtime.InteropServices.Out()> ByRef noviPLU As Integer, <System.Runtime.InteropServices.Out()> ByRef sMessage As String) As String
            ' A fresh request object is built for each call, so no value from an earlier save is
            ' carried into this one.
            Dim inValue As SifReq3 = New SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' The cast goes through the interface, which makes it explicit that the SifReq3
            ' overload runs here and not this one. Both overloads share the name Snimi_Artikal.
            Dim retVal As SifResp3Str = CType(Me, LineWin.CloudArtikli.ICloudArtikli).Snimi_Artikal(inValue)
            noviPLU = retVal.noviPLU
            sMessage = retVal.sMessage
            ' Only Sifra is returned directly. A caller that needs the new PLU number or the
            ' service's message must read noviPLU and sMessage.
            Return retVal.Sifra
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_Artikal(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginSnimi_Artikal
            ' Takes a prebuilt SifReq3. The overload below builds one from loose arguments and
            ' reaches this method through the interface.
            Return MyBase.Channel.BeginSnimi_Artikal(request, callback, asyncState)
        End Function

        ''' <summary>
        ''' Builds the same SifReq3 as the synchronous overload and returns without waiting. Pass
        ''' the returned IAsyncResult to one of the EndSnimi_Artikal overloads to get Sifra, noviPLU
        ''' and sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_Artikal(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Built the same way as in the synchronous overload. If SifReq3 gains a field that
            ' must be sent, both places need to set it.
            Dim inValue As SifReq3 = New SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' asyncState comes back as AsyncState on the returned IAsyncResult. On the event-based
            ' path that is how InvokeAsync finds its context again.
            Return CType(Me, LineWin.CloudArtikli.ICloudArtikli).BeginSnimi_Artikal(inValue, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the raw SifResp3Str. The overload below spreads the same object over an
        ''' out-parameter signature.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSnimi_Artikal(ByVal result As System.IAsyncResult) As SifResp3Str Implements LineWin.CloudArtikli.ICloudArtikli.EndSnimi_Artikal
            ' Returns the whole wrapper. The overload below, which spreads it over out parameters,
            ' is the one the event-based path calls.
            Return MyBase.Channel.EndSnimi_Artikal(result)
        End Function

        ''' <summary>
        ''' Unwraps the reply the same way the synchronous overload does. It blocks if the call has
        ''' not finished and rethrows any error the call produced. Call it exactly once for each
        ''' BeginSnimi_Artikal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSnimi_Artikal(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef noviPLU As Integer, <System.Runtime.InteropServices.Out()> ByRef sMessage As String) As String
            ' Going through the interface selects the one-argument End that holds the channel
            ' call, not this three-argument overload, which would otherwise call itself.
            Dim retVal As SifResp3Str = CType(Me, LineWin.CloudArtikli.ICloudArtikli).EndSnimi_Artikal(result)
            noviPLU = retVal.noviPLU
            sMessage = retVal.sMessage
            ' Sifra is returned after both out parameters are set, so noviPLU and sMessage always
            ' come from the same reply as the returned Sifra.
            Return retVal.Sifra
        End Function

        ''' <summary>
        ''' inValues is the array built in Snimi_ArtikalAsync: index 0 is FirmaID, 1 is isNew, 2 is
        ''' DSS. Adding or reordering parameters means changing both places together. Otherwise
        ''' these CType calls either throw InvalidCastException or silently convert a value into the
        ''' wrong field, for example a Boolean into the String "True".
        ''' </summary>
        Private Function OnBeginSnimi_Artikal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim isNew As Boolean = CType(inValues(1), Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
            ' This calls the unwrapped Begin overload, so the SifReq3 wrapper is built here, on
            ' the thread that called Snimi_ArtikalAsync, because InvokeAsync runs the Begin
            ' adapter before it returns.
            Return Me.BeginSnimi_Artikal(FirmaID, isNew, DSS, callback, asyncState)
        End Function

        ''' <summary>
        ''' noviPLU starts at 0 and sMessage at Nothing only so they can be passed ByRef.
        ''' EndSnimi_Artikal overwrites both from the reply. If the call failed, End throws before
        ''' these values are used, and InvokeAsync puts that exception in e.Error instead of
        ''' producing results.
        ''' </summary>
        Private Function OnEndSnimi_Artikal(ByVal result As System.IAsyncResult) As Object()
            Dim noviPLU As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' This adapter runs on the thread that completed the request, before InvokeAsync posts
            ' the results to the caller's context. It must not touch UI controls.
            Dim retVal As String = Me.EndSnimi_Artikal(result, noviPLU, sMessage)
            ' The results array is read by position. Index 0 is noviPLU, 1 is sMessage and 2 is
            ' the returned Sifra. Snimi_ArtikalCompletedEventArgs gets this array as e.Results, so
            ' any change to the order must also be made wherever those positions are read.
            Return New Object() {noviPLU, sMessage, retVal}
        End Function

        ''' <summary>
        ''' Unlike the operations without results, this passes e.Results on, so handlers receive the
        ''' array from OnEndSnimi_Artikal exactly as built.
        ''' </summary>
        Private Sub OnSnimi_ArtikalCompleted(ByVal state As Object)
            If (Not (Me.Snimi_ArtikalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_ArtikalCompleted(Me, New Snimi_ArtikalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' With userState Nothing, handlers cannot tell two overlapping saves apart by e.UserState;
        ''' the four-argument overload lets each call carry its own marker.
        ''' </summary>
        Public Overloads Sub Snimi_ArtikalAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_ArtikalAsync(FirmaID, isNew, DSS, Nothing)
        End Sub

        ''' <summary>
        ''' Delegate caching and dispatch follow the same steps as
        ''' OsvjeziStatusAktivnouArtiklimaAsync; only the argument array and the three adapters
        ''' differ.
        ''' </summary>
        Public Overloads Sub Snimi_ArtikalAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_ArtikalDelegate Is Nothing) Then
                Me.onBeginSnimi_ArtikalDelegate = AddressOf Me.OnBeginSnimi_Artikal
            End If
            If (Me.onEndSnimi_ArtikalDelegate Is Nothing) Then
                Me.onEndSnimi_ArtikalDelegate = AddressOf Me.OnEndSnimi_Artikal
            End If
            If (Me.onSnimi_ArtikalCompletedDelegate Is Nothing) Then
                Me.onSnimi_ArtikalCompletedDelegate = AddressOf Me.OnSnimi_ArtikalCompleted
            End If
            ' OnBeginSnimi_Artikal reads this array back by index, so keep the order in step with
            ' it. userState is not part of the array; it travels alongside and comes back as
            ' e.UserState.
            MyBase.InvokeAsync(Me.onBeginSnimi_ArtikalDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_ArtikalDelegate, Me.onSnimi_ArtikalCompletedDelegate, userState)
        End Sub

        Public Function Brisi_Artikal(ByVal Firma As String, ByVal Sifra As String, ByVal Ekstenzija As String) As String Implements LineWin.CloudArtikli.ICloudArtikli.Brisi_Artikal
            ' The String reply is returned unread. Any success or error text in it is for the
            ' caller to check, because this client treats every reply that arrives without a fault
            ' as success.
            Return MyBase.Channel.Brisi_Artikal(Firma, Sifra, Ekstenzija)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisi_Artikal(ByVal Firma As String, ByVal Sifra As String, ByVal Ekstenzija As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginBrisi_Artikal
            ' Firma, Sifra and Ekstenzija are all Strings, so the compiler cannot catch them
            ' passed in the wrong order; the request is then sent with the values swapped.
            Return MyBase.Channel.BeginBrisi_Artikal(Firma, Sifra, Ekstenzija, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisi_Artikal(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndBrisi_Artikal
            Return MyBase.Channel.EndBrisi_Artikal(result)
        End Function

        ''' <summary>
        ''' Index 0 is Firma, 1 is Sifra and 2 is Ekstenzija, as packed by Brisi_ArtikalAsync.
        ''' </summary>
        Private Function OnBeginBrisi_Artikal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim Sifra As String = CType(inValues(1), String)
            Dim Ekstenzija As String = CType(inValues(2), String)
            ' asyncState is passed on unchanged so InvokeAsync can read its context back on
            ' completion.
            Return Me.BeginBrisi_Artikal(Firma, Sifra, Ekstenzija, callback, asyncState)
        End Function

        ''' <summary>
        ''' A single-element array. The String result is at index 0 of e.Results.
        ''' </summary>
        Private Function OnEndBrisi_Artikal(ByVal result As System.IAsyncResult) As Object()
            ' If End throws, no array is returned. InvokeAsync records the exception, and the
            ' event later carries it in e.Error with no results.
            Dim retVal As String = Me.EndBrisi_Artikal(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnBrisi_ArtikalCompleted(ByVal state As Object)
            If (Not (Me.Brisi_ArtikalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                ' The one-element array goes to Brisi_ArtikalCompletedEventArgs unchanged,
                ' together with the error and userState from InvokeAsync.
                RaiseEvent Brisi_ArtikalCompleted(Me, New Brisi_ArtikalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Brisi_ArtikalAsync(ByVal Firma As String, ByVal Sifra As String, ByVal Ekstenzija As String)
            ' Passing Nothing as userState means e.UserState is Nothing in the handler.
            Me.Brisi_ArtikalAsync(Firma, Sifra, Ekstenzija, Nothing)
        End Sub

        Public Overloads Sub Brisi_ArtikalAsync(ByVal Firma As String, ByVal Sifra As String, ByVal Ekstenzija As String, ByVal userState As Object)
            If (Me.onBeginBrisi_ArtikalDelegate Is Nothing) Then
                Me.onBeginBrisi_ArtikalDelegate = AddressOf Me.OnBeginBrisi_Artikal
            End If
            If (Me.onEndBrisi_ArtikalDelegate Is Nothing) Then
                Me.onEndBrisi_ArtikalDelegate = AddressOf Me.OnEndBrisi_Artikal
            End If
            If (Me.onBrisi_ArtikalCompletedDelegate Is Nothing) Then
                Me.onBrisi_ArtikalCompletedDelegate = AddressOf Me.OnBrisi_ArtikalCompleted
            End If
            ' The order Firma, Sifra, Ekstenzija must match the indexes read in
            ' OnBeginBrisi_Artikal; all three are Strings, so a mismatch would not throw.
            MyBase.InvokeAsync(Me.onBeginBrisi_ArtikalDelegate, New Object() {Firma, Sifra, Ekstenzija}, Me.onEndBrisi_ArtikalDelegate, Me.onBrisi_ArtikalCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' There is no return value; failure shows up only as an exception.
        ''' </summary>
        Public Sub DeleteImage(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Extenzija As String) Implements LineWin.CloudArtikli.ICloudArtikli.DeleteImage
            ' The caller learns of a failure only through the exception thrown here; a normal
            ' return means the reply arrived without a fault.
            MyBase.Channel.DeleteImage(Firma, sifraArtikla, Extenzija)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginDeleteImage(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Extenzija As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginDeleteImage
            ' Returns at once. Pair it with EndDeleteImage, which is the only way this form
            ' reports whether the call failed.
            Return MyBase.Channel.BeginDeleteImage(Firma, sifraArtikla, Extenzija, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Sub EndDeleteImage(ByVal result As System.IAsyncResult) Implements LineWin.CloudArtikli.ICloudArtikli.EndDeleteImage
            ' Needed even though there is nothing to return, since this is where a fault from the
            ' call is thrown.
            MyBase.Channel.EndDeleteImage(result)
        End Sub

        ''' <summary>
        ''' The order is Firma, sifraArtikla, Extenzija, as packed by DeleteImageAsync.
        ''' </summary>
        Private Function OnBeginDeleteImage(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim sifraArtikla As String = CType(inValues(1), String)
            Dim Extenzija As String = CType(inValues(2), String)
            ' All three values are Strings, so swapping sifraArtikla and Extenzija in the array
            ' would not be caught by these casts; the request would simply carry them in the wrong
            ' places.
            Return Me.BeginDeleteImage(Firma, sifraArtikla, Extenzija, callback, asyncState)
        End Function

        ''' <summary>
        ''' There are no results, so Nothing is returned; OnDeleteImageCompleted never reads
        ''' e.Results.
        ''' </summary>
        Private Function OnEndDeleteImage(ByVal result As System.IAsyncResult) As Object()
            ' A fault thrown here is caught by InvokeAsync and surfaces as e.Error in
            ' DeleteImageCompleted.
            Me.EndDeleteImage(result)
            Return Nothing
        End Function

        ''' <summary>
        ''' Like the other completion callbacks, this runs on the context captured by
        ''' DeleteImageAsync and raises only Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnDeleteImageCompleted(ByVal state As Object)
            If (Not (Me.DeleteImageCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteImageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub DeleteImageAsync(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Extenzija As String)
            Me.DeleteImageAsync(Firma, sifraArtikla, Extenzija, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the request and returns. The handler must check e.Error, because without a result
        ''' there is no other sign of success.
        ''' </summary>
        Public Overloads Sub DeleteImageAsync(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Extenzija As String, ByVal userState As Object)
            If (Me.onBeginDeleteImageDelegate Is Nothing) Then
                Me.onBeginDeleteImageDelegate = AddressOf Me.OnBeginDeleteImage
            End If
            If (Me.onEndDeleteImageDelegate Is Nothing) Then
                Me.onEndDeleteImageDelegate = AddressOf Me.OnEndDeleteImage
            End If
            If (Me.onDeleteImageCompletedDelegate Is Nothing) Then
                Me.onDeleteImageCompletedDelegate = AddressOf Me.OnDeleteImageCompleted
            End If
            ' The order Firma, sifraArtikla, Extenzija must match the reads in OnBeginDeleteImage.
            MyBase.InvokeAsync(Me.onBeginDeleteImageDelegate, New Object() {Firma, sifraArtikla, Extenzija}, Me.onEndDeleteImageDelegate, Me.onDeleteImageCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' sMessage goes both ways. The caller's value is sent, and the variable is overwritten
        ''' with the reply's message when the call returns.
        ''' </summary>
        Public Function OsvjeziSlikeLokalno(ByVal FirmaID As String, ByVal VrstaSlika As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudArtikli.ICloudArtikli.OsvjeziSlikeLokalno
            ' The same variable is sent and then overwritten. A caller that wants to keep its
            ' outgoing text must pass a copy, not the variable that holds it.
            Return MyBase.Channel.OsvjeziSlikeLokalno(FirmaID, VrstaSlika, sMessage)
        End Function

        ''' <summary>
        ''' sMessage is read when the request is sent. The message from the reply is delivered by
        ''' EndOsvjeziSlikeLokalno, not by this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginOsvjeziSlikeLokalno(ByVal FirmaID As String, ByVal VrstaSlika As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginOsvjeziSlikeLokalno
            ' Only the value sMessage holds at this moment is sent. Changes made to the caller's
            ' variable after Begin returns are not part of the request.
            Return MyBase.Channel.BeginOsvjeziSlikeLokalno(FirmaID, VrstaSlika, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' The out parameter comes before the IAsyncResult, matching the interface signature. The
        ''' variable passed for sMessage receives the reply's message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndOsvjeziSlikeLokalno(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudArtikli.ICloudArtikli.EndOsvjeziSlikeLokalno
            ' The returned bytes and the message both come from the reply that matches result, so
            ' they always belong together.
            Return MyBase.Channel.EndOsvjeziSlikeLokalno(sMessage, result)
        End Function

        Private Function OnBeginOsvjeziSlikeLokalno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Indexes 0 and 1 are FirmaID and VrstaSlika, in the order OsvjeziSlikeLokalnoAsync
            ' packs them.
            Dim FirmaID As String = CType(inValues(0), String)
            Dim VrstaSlika As String = CType(inValues(1), String)
            ' sMessage is sent as input. The local goes ByRef into Begin, but the reply's message
            ' only arrives through EndOsvjeziSlikeLokalno, and nothing writes it back into
            ' inValues.
            Dim sMessage As String = CType(inValues(2), String)
            Return Me.BeginOsvjeziSlikeLokalno(FirmaID, VrstaSlika, sMessage, callback, asyncState)
        End Function

        Private Function OnEndOsvjeziSlikeLokalno(ByVal result As System.IAsyncResult) As Object()
            ' sMessage starts as Nothing only so it can be passed ByRef; End replaces it with the
            ' message from the reply.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' sMessage is passed first and result second, matching the End signature. A fault
            ' thrown here becomes e.Error and no array is built.
            Dim retVal() As Byte = Me.EndOsvjeziSlikeLokalno(sMessage, result)
            ' Index 0 is the reply message and index 1 the returned bytes. In every results array
            ' of this class, out values come before the return value.
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnOsvjeziSlikeLokalnoCompleted(ByVal state As Object)
            If (Not (Me.OsvjeziSlikeLokalnoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                ' The two-element array, message first and bytes second, goes unchanged to
                ' OsvjeziSlikeLokalnoCompletedEventArgs.
                RaiseEvent OsvjeziSlikeLokalnoCompleted(Me, New OsvjeziSlikeLokalnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Unlike the synchronous OsvjeziSlikeLokalno, this takes sMessage ByVal, so the caller's
        ''' variable is never updated. The service's message is only available in the completed
        ''' event's results.
        ''' </summary>
        Public Overloads Sub OsvjeziSlikeLokalnoAsync(ByVal FirmaID As String, ByVal VrstaSlika As String, ByVal sMessage As String)
            Me.OsvjeziSlikeLokalnoAsync(FirmaID, VrstaSlika, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' sMessage is captured into the argument array as it is now; later changes to the caller's
        ''' variable are not seen by the request.
        ''' </summary>
        Public Overloads Sub OsvjeziSlikeLokalnoAsync(ByVal FirmaID As String, ByVal VrstaSlika As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginOsvjeziSlikeLokalnoDelegate Is Nothing) Then
                Me.onBeginOsvjeziSlikeLokalnoDelegate = AddressOf Me.OnBeginOsvjeziSlikeLokalno
            End If
            If (Me.onEndOsvjeziSlikeLokalnoDelegate Is Nothing) Then
                Me.onEndOsvjeziSlikeLokalnoDelegate = AddressOf Me.OnEndOsvjeziSlikeLokalno
            End If
            If (Me.onOsvjeziSlikeLokalnoCompletedDelegate Is Nothing) Then
                Me.onOsvjeziSlikeLokalnoCompletedDelegate = AddressOf Me.OnOsvjeziSlikeLokalnoCompleted
            End If
            ' The order FirmaID, VrstaSlika, sMessage must match OnBeginOsvjeziSlikeLokalno. All
            ' three are Strings, so a wrong order would not throw.
            MyBase.InvokeAsync(Me.onBeginOsvjeziSlikeLokalnoDelegate, New Object() {FirmaID, VrstaSlika, sMessage}, Me.onEndOsvjeziSlikeLokalnoDelegate, Me.onOsvjeziSlikeLokalnoCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' VS is a Short here, while VratiArtikalCjenovnikuSaCijenama takes VS as a Byte. A value
        ''' valid here can be out of range there, for example 300 or -1.
        ''' </summary>
        Public Function DodajArtikalNaSkladiste(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Sklad As String, ByVal VS As Short) As String Implements LineWin.CloudArtikli.ICloudArtikli.DodajArtikalNaSkladiste
            ' A caller holding VS in an Integer must narrow it to Short first, and that narrowing
            ' throws OverflowException outside -32768..32767, for example for 40000.
            Return MyBase.Channel.DodajArtikalNaSkladiste(Firma, sifraArtikla, Sklad, VS)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginDodajArtikalNaSkladiste(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Sklad As String, ByVal VS As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginDodajArtikalNaSkladiste
            Return MyBase.Channel.BeginDodajArtikalNaSkladiste(Firma, sifraArtikla, Sklad, VS, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndDodajArtikalNaSkladiste(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndDodajArtikalNaSkladiste
            Return MyBase.Channel.EndDodajArtikalNaSkladiste(result)
        End Function

        Private Function OnBeginDodajArtikalNaSkladiste(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim sifraArtikla As String = CType(inValues(1), String)
            ' Sklad is read as a String here, while the other warehouse calls in this class take
            ' their warehouse as a Short named Skladiste. Passing a number here means passing its
            ' text.
            Dim Sklad As String = CType(inValues(2), String)
            ' The value was boxed from the Short parameter of DodajArtikalNaSkladisteAsync, so
            ' this cast gives back the same number.
            Dim VS As Short = CType(inValues(3), Short)
            Return Me.BeginDodajArtikalNaSkladiste(Firma, sifraArtikla, Sklad, VS, callback, asyncState)
        End Function

        Private Function OnEndDodajArtikalNaSkladiste(ByVal result As System.IAsyncResult) As Object()
            ' The String result becomes index 0 of e.Results.
            Dim retVal As String = Me.EndDodajArtikalNaSkladiste(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnDodajArtikalNaSkladisteCompleted(ByVal state As Object)
            If (Not (Me.DodajArtikalNaSkladisteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                ' The one-element results array is handed on unchanged, with the error and
                ' userState from InvokeAsync.
                RaiseEvent DodajArtikalNaSkladisteCompleted(Me, New DodajArtikalNaSkladisteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub DodajArtikalNaSkladisteAsync(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Sklad As String, ByVal VS As Short)
            ' With userState Nothing, overlapping calls cannot be matched to their completions by
            ' e.UserState.
            Me.DodajArtikalNaSkladisteAsync(Firma, sifraArtikla, Sklad, VS, Nothing)
        End Sub

        ''' <summary>
        ''' Firma, sifraArtikla and Sklad are all Strings, so mixing up their order compiles and
        ''' still passes the casts in OnBeginDodajArtikalNaSkladiste.
        ''' </summary>
        Public Overloads Sub DodajArtikalNaSkladisteAsync(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Sklad As String, ByVal VS As Short, ByVal userState As Object)
            If (Me.onBeginDodajArtikalNaSkladisteDelegate Is Nothing) Then
                Me.onBeginDodajArtikalNaSkladisteDelegate = AddressOf Me.OnBeginDodajArtikalNaSkladiste
            End If
            If (Me.onEndDodajArtikalNaSkladisteDelegate Is Nothing) Then
                Me.onEndDodajArtikalNaSkladisteDelegate = AddressOf Me.OnEndDodajArtikalNaSkladiste
            End If
            If (Me.onDodajArtikalNaSkladisteCompletedDelegate Is Nothing) Then
                Me.onDodajArtikalNaSkladisteCompletedDelegate = AddressOf Me.OnDodajArtikalNaSkladisteCompleted
            End If
            ' The order Firma, sifraArtikla, Sklad, VS must match the indexes read in
            ' OnBeginDodajArtikalNaSkladiste.
            MyBase.InvokeAsync(Me.onBeginDodajArtikalNaSkladisteDelegate, New Object() {Firma, sifraArtikla, Sklad, VS}, Me.onEndDodajArtikalNaSkladisteDelegate, Me.onDodajArtikalNaSkladisteCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' sMessage is in/out: it is sent, then replaced by the reply's message. iUpdatePostojeceg
        ''' is a Short, not a Boolean, so any value from -32768 to 32767 passes through unchanged.
        ''' </summary>
        Public Function PromjenaSifreArtikla(ByVal Firma As String, ByVal staraSifra As String, ByVal NovaSifra As String, ByVal iUpdatePostojeceg As Short, ByRef sMessage As String) As Integer Implements LineWin.CloudArtikli.ICloudArtikli.PromjenaSifreArtikla
            ' staraSifra and NovaSifra are both Strings, so passing them in the wrong order
            ' compiles and sends them swapped.
            Return MyBase.Channel.PromjenaSifreArtikla(Firma, staraSifra, NovaSifra, iUpdatePostojeceg, sMessage)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginPromjenaSifreArtikla(ByVal Firma As String, ByVal staraSifra As String, ByVal NovaSifra As String, ByVal iUpdatePostojeceg As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginPromjenaSifreArtikla
            ' Only the current value of sMessage is sent. The reply's message comes from
            ' EndPromjenaSifreArtikla, not from this call.
            Return MyBase.Channel.BeginPromjenaSifreArtikla(Firma, staraSifra, NovaSifra, iUpdatePostojeceg, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Out parameter first, IAsyncResult last, as the interface declares it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndPromjenaSifreArtikla(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudArtikli.ICloudArtikli.EndPromjenaSifreArtikla
            Return MyBase.Channel.EndPromjenaSifreArtikla(sMessage, result)
        End Function

        ''' <summary>
        ''' Index 3 is the Short iUpdatePostojeceg and index 4 the input message.
        ''' </summary>
        Private Function OnBeginPromjenaSifreArtikla(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim staraSifra As String = CType(inValues(1), String)
            Dim NovaSifra As String = CType(inValues(2), String)
            Dim iUpdatePostojeceg As Short = CType(inValues(3), Short)
            ' sMessage goes out as input; the reply's message only comes back through
            ' EndPromjenaSifreArtikla.
            Dim sMessage As String = CType(inValues(4), String)
            Return Me.BeginPromjenaSifreArtikla(Firma, staraSifra, NovaSifra, iUpdatePostojeceg, sMessage, callback, asyncState)
        End Function

        Private Function OnEndPromjenaSifreArtikla(ByVal result As System.IAsyncResult) As Object()
            ' sMessage starts as Nothing only so it can be passed ByRef; End fills it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' A fault thrown here leaves no array; InvokeAsync passes the exception on as e.Error.
            Dim retVal As Integer = Me.EndPromjenaSifreArtikla(sMessage, result)
            ' Index 0 is the reply message and index 1 the Integer result.
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnPromjenaSifreArtiklaCompleted(ByVal state As Object)
            If (Not (Me.PromjenaSifreArtiklaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                ' The two-element array goes unchanged to PromjenaSifreArtiklaCompletedEventArgs.
                RaiseEvent PromjenaSifreArtiklaCompleted(Me, New PromjenaSifreArtiklaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' sMessage is ByVal here, so the caller's variable is not updated. The reply's message is
        ''' in the completed event's results.
        ''' </summary>
        Public Overloads Sub PromjenaSifreArtiklaAsync(ByVal Firma As String, ByVal staraSifra As String, ByVal NovaSifra As String, ByVal iUpdatePostojeceg As Short, ByVal sMessage As String)
            Me.PromjenaSifreArtiklaAsync(Firma, staraSifra, NovaSifra, iUpdatePostojeceg, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' iUpdatePostojeceg is boxed as a Short, so the CType in OnBeginPromjenaSifreArtikla
        ''' returns the same number: 1 stays 1. Were an Integer 40000 stored at that index instead,
        ''' the CType would throw OverflowException.
        ''' </summary>
        Public Overloads Sub PromjenaSifreArtiklaAsync(ByVal Firma As String, ByVal staraSifra As String, ByVal NovaSifra As String, ByVal iUpdatePostojeceg As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPromjenaSifreArtiklaDelegate Is Nothing) Then
                Me.onBeginPromjenaSifreArtiklaDelegate = AddressOf Me.OnBeginPromjenaSifreArtikla
            End If
            If (Me.onEndPromjenaSifreArtiklaDelegate Is Nothing) Then
                Me.onEndPromjenaSifreArtiklaDelegate = AddressOf Me.OnEndPromjenaSifreArtikla
            End If
            If (Me.onPromjenaSifreArtiklaCompletedDelegate Is Nothing) Then
                Me.onPromjenaSifreArtiklaCompletedDelegate = AddressOf Me.OnPromjenaSifreArtiklaCompleted
            End If
            ' The order Firma, staraSifra, NovaSifra, iUpdatePostojeceg, sMessage must match the
            ' five reads in OnBeginPromjenaSifreArtikla.
            MyBase.InvokeAsync(Me.onBeginPromjenaSifreArtiklaDelegate, New Object() {Firma, staraSifra, NovaSifra, iUpdatePostojeceg, sMessage}, Me.onEndPromjenaSifreArtiklaDelegate, Me.onPromjenaSifreArtiklaCompletedDelegate, userState)
        End Sub

        Public Function Brisi_BarKod(ByVal Firma As String, ByVal barKodZaBrisanje As String) As String Implements LineWin.CloudArtikli.ICloudArtikli.Brisi_BarKod
            ' Only Firma and the barcode value are sent. The String reply is returned without any
            ' check here.
            Return MyBase.Channel.Brisi_BarKod(Firma, barKodZaBrisanje)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisi_BarKod(ByVal Firma As String, ByVal barKodZaBrisanje As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginBrisi_BarKod
            Return MyBase.Channel.BeginBrisi_BarKod(Firma, barKodZaBrisanje, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisi_BarKod(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndBrisi_BarKod
            Return MyBase.Channel.EndBrisi_BarKod(result)
        End Function

        ''' <summary>
        ''' Index 0 is Firma and 1 the barcode, matching Brisi_BarKodAsync.
        ''' </summary>
        Private Function OnBeginBrisi_BarKod(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim barKodZaBrisanje As String = CType(inValues(1), String)
            Return Me.BeginBrisi_BarKod(Firma, barKodZaBrisanje, callback, asyncState)
        End Function

        Private Function OnEndBrisi_BarKod(ByVal result As System.IAsyncResult) As Object()
            ' A failure here becomes e.Error, and the handler then gets no results array.
            Dim retVal As String = Me.EndBrisi_BarKod(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnBrisi_BarKodCompleted(ByVal state As Object)
            If (Not (Me.Brisi_BarKodCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                ' The array is handed on unchanged.
                RaiseEvent Brisi_BarKodCompleted(Me, New Brisi_BarKodCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Brisi_BarKodAsync(ByVal Firma As String, ByVal barKodZaBrisanje As String)
            Me.Brisi_BarKodAsync(Firma, barKodZaBrisanje, Nothing)
        End Sub

        Public Overloads Sub Brisi_BarKodAsync(ByVal Firma As String, ByVal barKodZaBrisanje As String, ByVal userState As Object)
            If (Me.onBeginBrisi_BarKodDelegate Is Nothing) Then
                Me.onBeginBrisi_BarKodDelegate = AddressOf Me.OnBeginBrisi_BarKod
            End If
            If (Me.onEndBrisi_BarKodDelegate Is Nothing) Then
                Me.onEndBrisi_BarKodDelegate = AddressOf Me.OnEndBrisi_BarKod
            End If
            If (Me.onBrisi_BarKodCompletedDelegate Is Nothing) Then
                Me.onBrisi_BarKodCompletedDelegate = AddressOf Me.OnBrisi_BarKodCompleted
            End If
            ' The order Firma, barKodZaBrisanje must match OnBeginBrisi_BarKod.
            MyBase.InvokeAsync(Me.onBeginBrisi_BarKodDelegate, New Object() {Firma, barKodZaBrisanje}, Me.onEndBrisi_BarKodDelegate, Me.onBrisi_BarKodCompletedDelegate, userState)
        End Sub

        Public Function Brisi_Barkod_SviZaArtikal(ByVal FirmaID As String, ByVal zaSifru As String) As String Implements LineWin.CloudArtikli.ICloudArtikli.Brisi_Barkod_SviZaArtikal
            ' Takes zaSifru rather than a single barcode value as Brisi_BarKod does. Both are
            ' Strings, so passing one where the other belongs compiles.
            Return MyBase.Channel.Brisi_Barkod_SviZaArtikal(FirmaID, zaSifru)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisi_Barkod_SviZaArtikal(ByVal FirmaID As String, ByVal zaSifru As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginBrisi_Barkod_SviZaArtikal
            Return MyBase.Channel.BeginBrisi_Barkod_SviZaArtikal(FirmaID, zaSifru, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisi_Barkod_SviZaArtikal(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndBrisi_Barkod_SviZaArtikal
            Return MyBase.Channel.EndBrisi_Barkod_SviZaArtikal(result)
        End Function

        ''' <summary>
        ''' Index 0 is FirmaID and 1 zaSifru, matching Brisi_Barkod_SviZaArtikalAsync.
        ''' </summary>
        Private Function OnBeginBrisi_Barkod_SviZaArtikal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim zaSifru As String = CType(inValues(1), String)
            Return Me.BeginBrisi_Barkod_SviZaArtikal(FirmaID, zaSifru, callback, asyncState)
        End Function

        Private Function OnEndBrisi_Barkod_SviZaArtikal(ByVal result As System.IAsyncResult) As Object()
            ' Same one-element layout as Brisi_BarKod. A failure becomes e.Error instead of
            ' results.
            Dim retVal As String = Me.EndBrisi_Barkod_SviZaArtikal(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnBrisi_Barkod_SviZaArtikalCompleted(ByVal state As Object)
            If (Not (Me.Brisi_Barkod_SviZaArtikalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_Barkod_SviZaArtikalCompleted(Me, New Brisi_Barkod_SviZaArtikalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Brisi_Barkod_SviZaArtikalAsync(ByVal FirmaID As String, ByVal zaSifru As String)
            Me.Brisi_Barkod_SviZaArtikalAsync(FirmaID, zaSifru, Nothing)
        End Sub

        ''' <summary>
        ''' Same two-String shape as Brisi_BarKodAsync; only the operation called and the event
        ''' raised tell them apart.
        ''' </summary>
        Public Overloads Sub Brisi_Barkod_SviZaArtikalAsync(ByVal FirmaID As String, ByVal zaSifru As String, ByVal userState As Object)
            If (Me.onBeginBrisi_Barkod_SviZaArtikalDelegate Is Nothing) Then
                Me.onBeginBrisi_Barkod_SviZaArtikalDelegate = AddressOf Me.OnBeginBrisi_Barkod_SviZaArtikal
            End If
            If (Me.onEndBrisi_Barkod_SviZaArtikalDelegate Is Nothing) Then
                Me.onEndBrisi_Barkod_SviZaArtikalDelegate = AddressOf Me.OnEndBrisi_Barkod_SviZaArtikal
            End If
            If (Me.onBrisi_Barkod_SviZaArtikalCompletedDelegate Is Nothing) Then
                Me.onBrisi_Barkod_SviZaArtikalCompletedDelegate = AddressOf Me.OnBrisi_Barkod_SviZaArtikalCompleted
            End If
            ' The order FirmaID, zaSifru must match OnBeginBrisi_Barkod_SviZaArtikal.
            MyBase.InvokeAsync(Me.onBeginBrisi_Barkod_SviZaArtikalDelegate, New Object() {FirmaID, zaSifru}, Me.onEndBrisi_Barkod_SviZaArtikalDelegate, Me.onBrisi_Barkod_SviZaArtikalCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' DSS is serialized whole with the request. isNew is sent as given.
        ''' </summary>
        Public Function Snimi_BarKod(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudArtikli.ICloudArtikli.Snimi_BarKod
            ' Unlike Snimi_Artikal, there is no message wrapper and no out parameter; the String
            ' reply is the only result.
            Return MyBase.Channel.Snimi_BarKod(Firma, isNew, DSS)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_BarKod(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginSnimi_BarKod
            Return MyBase.Channel.BeginSnimi_BarKod(Firma, isNew, DSS, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSnimi_BarKod(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndSnimi_BarKod
            Return MyBase.Channel.EndSnimi_BarKod(result)
        End Function

        ''' <summary>
        ''' The order is Firma, isNew, DSS, matching Snimi_BarKodAsync.
        ''' </summary>
        Private Function OnBeginSnimi_BarKod(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            ' Index 1 was boxed from a Boolean. CType would also turn a String such as "True" into
            ' True, so a wrong element type at this index may go unnoticed.
            Dim isNew As Boolean = CType(inValues(1), Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
            Return Me.BeginSnimi_BarKod(Firma, isNew, DSS, callback, asyncState)
        End Function

        Private Function OnEndSnimi_BarKod(ByVal result As System.IAsyncResult) As Object()
            ' One-element array with the String reply; a failure becomes e.Error.
            Dim retVal As String = Me.EndSnimi_BarKod(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnSnimi_BarKodCompleted(ByVal state As Object)
            If (Not (Me.Snimi_BarKodCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_BarKodCompleted(Me, New Snimi_BarKodCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Snimi_BarKodAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_BarKodAsync(Firma, isNew, DSS, Nothing)
        End Sub

        ''' <summary>
        ''' Same argument shape as Snimi_BarKod. isNew is boxed as a Boolean in the array.
        ''' </summary>
        Public Overloads Sub Snimi_BarKodAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_BarKodDelegate Is Nothing) Then
                Me.onBeginSnimi_BarKodDelegate = AddressOf Me.OnBeginSnimi_BarKod
            End If
            If (Me.onEndSnimi_BarKodDelegate Is Nothing) Then
                Me.onEndSnimi_BarKodDelegate = AddressOf Me.OnEndSnimi_BarKod
            End If
            If (Me.onSnimi_BarKodCompletedDelegate Is Nothing) Then
                Me.onSnimi_BarKodCompletedDelegate = AddressOf Me.OnSnimi_BarKodCompleted
            End If
            ' The order Firma, isNew, DSS must match OnBeginSnimi_BarKod.
            MyBase.InvokeAsync(Me.onBeginSnimi_BarKodDelegate, New Object() {Firma, isNew, DSS}, Me.onEndSnimi_BarKodDelegate, Me.onSnimi_BarKodCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' DSS is serialized whole. The reply is a single String.
        ''' </summary>
        Public Function Snimi_Cijena(ByVal Firma As String, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudArtikli.ICloudArtikli.Snimi_Cijena
            Return MyBase.Channel.Snimi_Cijena(Firma, DSS)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_Cijena(ByVal Firma As String, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginSnimi_Cijena
            Return MyBase.Channel.BeginSnimi_Cijena(Firma, DSS, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSnimi_Cijena(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndSnimi_Cijena
            Return MyBase.Channel.EndSnimi_Cijena(result)
        End Function

        ''' <summary>
        ''' Index 0 is Firma and 1 the DataSet, matching Snimi_CijenaAsync.
        ''' </summary>
        Private Function OnBeginSnimi_Cijena(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim DSS As System.Data.DataSet = CType(inValues(1), System.Data.DataSet)
            Return Me.BeginSnimi_Cijena(Firma, DSS, callback, asyncState)
        End Function

        Private Function OnEndSnimi_Cijena(ByVal result As System.IAsyncResult) As Object()
            ' One-element array with the String reply; a failure becomes e.Error.
            Dim retVal As String = Me.EndSnimi_Cijena(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnSnimi_CijenaCompleted(ByVal state As Object)
            If (Not (Me.Snimi_CijenaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_CijenaCompleted(Me, New Snimi_CijenaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Snimi_CijenaAsync(ByVal Firma As String, ByVal DSS As System.Data.DataSet)
            Me.Snimi_CijenaAsync(Firma, DSS, Nothing)
        End Sub

        ''' <summary>
        ''' There is no isNew flag here, unlike Snimi_BarKodAsync; only Firma and the DataSet are
        ''' sent.
        ''' </summary>
        Public Overloads Sub Snimi_CijenaAsync(ByVal Firma As String, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_CijenaDelegate Is Nothing) Then
                Me.onBeginSnimi_CijenaDelegate = AddressOf Me.OnBeginSnimi_Cijena
            End If
            If (Me.onEndSnimi_CijenaDelegate Is Nothing) Then
                Me.onEndSnimi_CijenaDelegate = AddressOf Me.OnEndSnimi_Cijena
            End If
            If (Me.onSnimi_CijenaCompletedDelegate Is Nothing) Then
                Me.onSnimi_CijenaCompletedDelegate = AddressOf Me.OnSnimi_CijenaCompleted
            End If
            ' The order Firma, DSS must match OnBeginSnimi_Cijena.
            MyBase.InvokeAsync(Me.onBeginSnimi_CijenaDelegate, New Object() {Firma, DSS}, Me.onEndSnimi_CijenaDelegate, Me.onSnimi_CijenaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Skladiste is a Short, so warehouse numbers must fit in -32768..32767. isAktivno is sent
        ''' as given.
        ''' </summary>
        Public Function OsvjeziStatusAktivno(ByVal Firma As String, ByVal isAktivno As Boolean, ByVal Skladiste As Short, ByVal Artikal As String) As String Implements LineWin.CloudArtikli.ICloudArtikli.OsvjeziStatusAktivno
            ' Unlike OsvjeziStatusAktivnouArtiklima, which sends only FirmaID and zaSifru and
            ' returns nothing, this sends a flag, a warehouse number and an article and returns a
            ' String.
            Return MyBase.Channel.OsvjeziStatusAktivno(Firma, isAktivno, Skladiste, Artikal)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginOsvjeziStatusAktivno(ByVal Firma As String, ByVal isAktivno As Boolean, ByVal Skladiste As Short, ByVal Artikal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginOsvjeziStatusAktivno
            Return MyBase.Channel.BeginOsvjeziStatusAktivno(Firma, isAktivno, Skladiste, Artikal, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndOsvjeziStatusAktivno(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndOsvjeziStatusAktivno
            Return MyBase.Channel.EndOsvjeziStatusAktivno(result)
        End Function

        Private Function OnBeginOsvjeziStatusAktivno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            ' isAktivno comes back from a boxed Boolean, so it reads back exactly as passed.
            Dim isAktivno As Boolean = CType(inValues(1), Boolean)
            ' Index 2 is the warehouse and index 3 the article. Both are read in the order
            ' OsvjeziStatusAktivnoAsync builds them.
            Dim Skladiste As Short = CType(inValues(2), Short)
            Dim Artikal As String = CType(inValues(3), String)
            Return Me.BeginOsvjeziStatusAktivno(Firma, isAktivno, Skladiste, Artikal, callback, asyncState)
        End Function

        Private Function OnEndOsvjeziStatusAktivno(ByVal result As System.IAsyncResult) As Object()
            ' One-element array; a fault here becomes e.Error.
            Dim retVal As String = Me.EndOsvjeziStatusAktivno(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnOsvjeziStatusAktivnoCompleted(ByVal state As Object)
            If (Not (Me.OsvjeziStatusAktivnoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent OsvjeziStatusAktivnoCompleted(Me, New OsvjeziStatusAktivnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub OsvjeziStatusAktivnoAsync(ByVal Firma As String, ByVal isAktivno As Boolean, ByVal Skladiste As Short, ByVal Artikal As String)
            Me.OsvjeziStatusAktivnoAsync(Firma, isAktivno, Skladiste, Artikal, Nothing)
        End Sub

        ''' <summary>
        ''' Skladiste is boxed as a Short, so the read in OnBeginOsvjeziStatusAktivno returns the
        ''' same number. With an Integer 70000 at that index instead, the conversion would throw
        ''' OverflowException.
        ''' </summary>
        Public Overloads Sub OsvjeziStatusAktivnoAsync(ByVal Firma As String, ByVal isAktivno As Boolean, ByVal Skladiste As Short, ByVal Artikal As String, ByVal userState As Object)
            If (Me.onBeginOsvjeziStatusAktivnoDelegate Is Nothing) Then
                Me.onBeginOsvjeziStatusAktivnoDelegate = AddressOf Me.OnBeginOsvjeziStatusAktivno
            End If
            If (Me.onEndOsvjeziStatusAktivnoDelegate Is Nothing) Then
                Me.onEndOsvjeziStatusAktivnoDelegate = AddressOf Me.OnEndOsvjeziStatusAktivno
            End If
            If (Me.onOsvjeziStatusAktivnoCompletedDelegate Is Nothing) Then
                Me.onOsvjeziStatusAktivnoCompletedDelegate = AddressOf Me.OnOsvjeziStatusAktivnoCompleted
            End If
            ' The order Firma, isAktivno, Skladiste, Artikal must match
            ' OnBeginOsvjeziStatusAktivno.
            MyBase.InvokeAsync(Me.onBeginOsvjeziStatusAktivnoDelegate, New Object() {Firma, isAktivno, Skladiste, Artikal}, Me.onEndOsvjeziStatusAktivnoDelegate, Me.onOsvjeziStatusAktivnoCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' DS travels in one message with NaPraznoSkladiste, which is a Short.
        ''' </summary>
        Public Function VratiArtikalCjenovniku(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal NaPraznoSkladiste As Short) As String Implements LineWin.CloudArtikli.ICloudArtikli.VratiArtikalCjenovniku
            ' The String reply is passed back without inspection.
            Return MyBase.Channel.VratiArtikalCjenovniku(Firma, DS, NaPraznoSkladiste)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginVratiArtikalCjenovniku(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal NaPraznoSkladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginVratiArtikalCjenovniku
            Return MyBase.Channel.BeginVratiArtikalCjenovniku(Firma, DS, NaPraznoSkladiste, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndVratiArtikalCjenovniku(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndVratiArtikalCjenovniku
            Return MyBase.Channel.EndVratiArtikalCjenovniku(result)
        End Function

        ''' <summary>
        ''' The order is Firma, DS, NaPraznoSkladiste, matching VratiArtikalCjenovnikuAsync.
        ''' </summary>
        Private Function OnBeginVratiArtikalCjenovniku(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim DS As System.Data.DataSet = CType(inValues(1), System.Data.DataSet)
            ' NaPraznoSkladiste comes back from a boxed Short, so a value such as 0 or 1 is
            ' returned unchanged.
            Dim NaPraznoSkladiste As Short = CType(inValues(2), Short)
            Return Me.BeginVratiArtikalCjenovniku(Firma, DS, NaPraznoSkladiste, callback, asyncState)
        End Function

        Private Function OnEndVratiArtikalCjenovniku(ByVal result As System.IAsyncResult) As Object()
            ' One-element array; a failure becomes e.Error.
            Dim retVal As String = Me.EndVratiArtikalCjenovniku(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnVratiArtikalCjenovnikuCompleted(ByVal state As Object)
            If (Not (Me.VratiArtikalCjenovnikuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent VratiArtikalCjenovnikuCompleted(Me, New VratiArtikalCjenovnikuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub VratiArtikalCjenovnikuAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal NaPraznoSkladiste As Short)
            Me.VratiArtikalCjenovnikuAsync(Firma, DS, NaPraznoSkladiste, Nothing)
        End Sub

        ''' <summary>
        ''' The DataSet goes into the array as an object reference, so OnBeginVratiArtikalCjenovniku
        ''' reads the same object the caller passed.
        ''' </summary>
        Public Overloads Sub VratiArtikalCjenovnikuAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal NaPraznoSkladiste As Short, ByVal userState As Object)
            If (Me.onBeginVratiArtikalCjenovnikuDelegate Is Nothing) Then
                Me.onBeginVratiArtikalCjenovnikuDelegate = AddressOf Me.OnBeginVratiArtikalCjenovniku
            End If
            If (Me.onEndVratiArtikalCjenovnikuDelegate Is Nothing) Then
                Me.onEndVratiArtikalCjenovnikuDelegate = AddressOf Me.OnEndVratiArtikalCjenovniku
            End If
            If (Me.onVratiArtikalCjenovnikuCompletedDelegate Is Nothing) Then
                Me.onVratiArtikalCjenovnikuCompletedDelegate = AddressOf Me.OnVratiArtikalCjenovnikuCompleted
            End If
            ' The order Firma, DS, NaPraznoSkladiste must match OnBeginVratiArtikalCjenovniku.
            MyBase.InvokeAsync(Me.onBeginVratiArtikalCjenovnikuDelegate, New Object() {Firma, DS, NaPraznoSkladiste}, Me.onEndVratiArtikalCjenovnikuDelegate, Me.onVratiArtikalCjenovnikuCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' VS is a Byte (0 to 255) and NC, VPC and MPC are Decimal. A caller holding VS as a Short
        ''' or Integer must convert it, and the conversion throws OverflowException outside 0..255.
        ''' </summary>
        Public Sub VratiArtikalCjenovnikuSaCijenama(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Sifra As String, ByVal NC As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal VS As Byte) Implements LineWin.CloudArtikli.ICloudArtikli.VratiArtikalCjenovnikuSaCijenama
            ' Blocks until the reply arrives. With no return value, only an exception signals
            ' failure.
            MyBase.Channel.VratiArtikalCjenovnikuSaCijenama(FirmaID, Skladiste, Sifra, NC, VPC, MPC, VS)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginVratiArtikalCjenovnikuSaCijenama(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Sifra As String, ByVal NC As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal VS As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginVratiArtikalCjenovnikuSaCijenama
            ' Seven values come before callback and state. The three Decimals NC, VPC and MPC sit
            ' side by side, so passing them in the wrong order compiles and sends them swapped.
            Return MyBase.Channel.BeginVratiArtikalCjenovnikuSaCijenama(FirmaID, Skladiste, Sifra, NC, VPC, MPC, VS, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Sub EndVratiArtikalCjenovnikuSaCijenama(ByVal result As System.IAsyncResult) Implements LineWin.CloudArtikli.ICloudArtikli.EndVratiArtikalCjenovnikuSaCijenama
            ' Needed to observe a fault, since there is nothing to return.
            MyBase.Channel.EndVratiArtikalCjenovnikuSaCijenama(result)
        End Sub

        Private Function OnBeginVratiArtikalCjenovnikuSaCijenama(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            ' Skladiste at index 1 is a boxed Short, between two Strings.
            Dim Skladiste As Short = CType(inValues(1), Short)
            Dim Sifra As String = CType(inValues(2), String)
            ' The three prices arrive as boxed Decimals from the Async overload, so their
            ' precision is kept.
            Dim NC As Decimal = CType(inValues(3), Decimal)
            Dim VPC As Decimal = CType(inValues(4), Decimal)
            Dim MPC As Decimal = CType(inValues(5), Decimal)
            ' VS was boxed from a Byte parameter, so the cast cannot lose range at this point.
            Dim VS As Byte = CType(inValues(6), Byte)
            Return Me.BeginVratiArtikalCjenovnikuSaCijenama(FirmaID, Skladiste, Sifra, NC, VPC, MPC, VS, callback, asyncState)
        End Function

        ''' <summary>
        ''' There are no results, so Nothing is returned; the completion callback below never reads
        ''' e.Results.
        ''' </summary>
        Private Function OnEndVratiArtikalCjenovnikuSaCijenama(ByVal result As System.IAsyncResult) As Object()
            ' A fault here becomes e.Error in VratiArtikalCjenovnikuSaCijenamaCompleted.
            Me.EndVratiArtikalCjenovnikuSaCijenama(result)
            Return Nothing
        End Function

        Private Sub OnVratiArtikalCjenovnikuSaCijenamaCompleted(ByVal state As Object)
            If (Not (Me.VratiArtikalCjenovnikuSaCijenamaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent VratiArtikalCjenovnikuSaCijenamaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub VratiArtikalCjenovnikuSaCijenamaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Sifra As String, ByVal NC As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal VS As Byte)
            ' With userState Nothing, overlapping calls cannot be told apart by e.UserState.
            Me.VratiArtikalCjenovnikuSaCijenamaAsync(FirmaID, Skladiste, Sifra, NC, VPC, MPC, VS, Nothing)
        End Sub

        ''' <summary>
        ''' VS is typed Byte here, so a caller's value outside 0..255 fails at its own conversion,
        ''' before any request starts or any delegate is cached.
        ''' </summary>
        Public Overloads Sub VratiArtikalCjenovnikuSaCijenamaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Sifra As String, ByVal NC As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal VS As Byte, ByVal userState As Object)
            If (Me.onBeginVratiArtikalCjenovnikuSaCijenamaDelegate Is Nothing) Then
                Me.onBeginVratiArtikalCjenovnikuSaCijenamaDelegate = AddressOf Me.OnBeginVratiArtikalCjenovnikuSaCijenama
            End If
            If (Me.onEndVratiArtikalCjenovnikuSaCijenamaDelegate Is Nothing) Then
                Me.onEndVratiArtikalCjenovnikuSaCijenamaDelegate = AddressOf Me.OnEndVratiArtikalCjenovnikuSaCijenama
            End If
            If (Me.onVratiArtikalCjenovnikuSaCijenamaCompletedDelegate Is Nothing) Then
                Me.onVratiArtikalCjenovnikuSaCijenamaCompletedDelegate = AddressOf Me.OnVratiArtikalCjenovnikuSaCijenamaCompleted
            End If
            ' The order is FirmaID, Skladiste, Sifra, NC, VPC, MPC, VS. It must match the indexes
            ' read in OnBeginVratiArtikalCjenovnikuSaCijenama, and the three Decimals are easy to
            ' swap unnoticed.
            MyBase.InvokeAsync(Me.onBeginVratiArtikalCjenovnikuSaCijenamaDelegate, New Object() {FirmaID, Skladiste, Sifra, NC, VPC, MPC, VS}, Me.onEndVratiArtikalCjenovnikuSaCijenamaDelegate, Me.onVratiArtikalCjenovnikuSaCijenamaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' xNiz is sent as one String exactly as given, and Skladiste is a Short.
        ''' </summary>
        Public Function BrisiArtikalIzCjenovnika(ByVal FirmaID As String, ByVal xNiz As String, ByVal Skladiste As Short) As String Implements LineWin.CloudArtikli.ICloudArtikli.BrisiArtikalIzCjenovnika
            ' xNiz is passed as it is, with no splitting or validation on this side. The String
            ' reply is returned unread.
            Return MyBase.Channel.BrisiArtikalIzCjenovnika(FirmaID, xNiz, Skladiste)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisiArtikalIzCjenovnika(ByVal FirmaID As String, ByVal xNiz As String, ByVal Skladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginBrisiArtikalIzCjenovnika
            Return MyBase.Channel.BeginBrisiArtikalIzCjenovnika(FirmaID, xNiz, Skladiste, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisiArtikalIzCjenovnika(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndBrisiArtikalIzCjenovnika
            Return MyBase.Channel.EndBrisiArtikalIzCjenovnika(result)
        End Function

        ''' <summary>
        ''' The order is FirmaID, xNiz, Skladiste, matching BrisiArtikalIzCjenovnikaAsync.
        ''' </summary>
        Private Function OnBeginBrisiArtikalIzCjenovnika(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim xNiz As String = CType(inValues(1), String)
            ' Skladiste at index 2 is a boxed Short and reads back unchanged.
            Dim Skladiste As Short = CType(inValues(2), Short)
            Return Me.BeginBrisiArtikalIzCjenovnika(FirmaID, xNiz, Skladiste, callback, asyncState)
        End Function

        Private Function OnEndBrisiArtikalIzCjenovnika(ByVal result As System.IAsyncResult) As Object()
            ' The String result becomes index 0 of e.Results.
            Dim retVal As String = Me.EndBrisiArtikalIzCjenovnika(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnBrisiArtikalIzCjenovnikaCompleted(ByVal state As Object)
            If (Not (Me.BrisiArtikalIzCjenovnikaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent BrisiArtikalIzCjenovnikaCompleted(Me, New BrisiArtikalIzCjenovnikaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub BrisiArtikalIzCjenovnikaAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal Skladiste As Short)
            Me.BrisiArtikalIzCjenovnikaAsync(FirmaID, xNiz, Skladiste, Nothing)
        End Sub

        ''' <summary>
        ''' FirmaID and xNiz are both Strings, so swapping them compiles and still passes the casts.
        ''' </summary>
        Public Overloads Sub BrisiArtikalIzCjenovnikaAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal Skladiste As Short, ByVal userState As Object)
            If (Me.onBeginBrisiArtikalIzCjenovnikaDelegate Is Nothing) Then
                Me.onBeginBrisiArtikalIzCjenovnikaDelegate = AddressOf Me.OnBeginBrisiArtikalIzCjenovnika
            End If
            If (Me.onEndBrisiArtikalIzCjenovnikaDelegate Is Nothing) Then
                Me.onEndBrisiArtikalIzCjenovnikaDelegate = AddressOf Me.OnEndBrisiArtikalIzCjenovnika
            End If
            If (Me.onBrisiArtikalIzCjenovnikaCompletedDelegate Is Nothing) Then
                Me.onBrisiArtikalIzCjenovnikaCompletedDelegate = AddressOf Me.OnBrisiArtikalIzCjenovnikaCompleted
            End If
            ' The order FirmaID, xNiz, Skladiste must match OnBeginBrisiArtikalIzCjenovnika.
            MyBase.InvokeAsync(Me.onBeginBrisiArtikalIzCjenovnikaDelegate, New Object() {FirmaID, xNiz, Skladiste}, Me.onEndBrisiArtikalIzCjenovnikaDelegate, Me.onBrisiArtikalIzCjenovnikaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Skladiste is a Short, so the same -32768..32767 range applies as in the other warehouse
        ''' calls.
        ''' </summary>
        Public Function Brisi_Sklad(ByVal Firma As String, ByVal Skladiste As Short) As String Implements LineWin.CloudArtikli.ICloudArtikli.Brisi_Sklad
            ' The String reply is returned unread.
            Return MyBase.Channel.Brisi_Sklad(Firma, Skladiste)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisi_Sklad(ByVal Firma As String, ByVal Skladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginBrisi_Sklad
            Return MyBase.Channel.BeginBrisi_Sklad(Firma, Skladiste, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisi_Sklad(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndBrisi_Sklad
            Return MyBase.Channel.EndBrisi_Sklad(result)
        End Function

        ''' <summary>
        ''' Index 1 is unboxed as a Short, matching the Short parameter of Brisi_SkladAsync.
        ''' </summary>
        Private Function OnBeginBrisi_Sklad(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim Skladiste As Short = CType(inValues(1), Short)
            Return Me.BeginBrisi_Sklad(Firma, Skladiste, callback, asyncState)
        End Function

        Private Function OnEndBrisi_Sklad(ByVal result As System.IAsyncResult) As Object()
            ' One-element array; a failure becomes e.Error.
            Dim retVal As String = Me.EndBrisi_Sklad(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnBrisi_SkladCompleted(ByVal state As Object)
            If (Not (Me.Brisi_SkladCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_SkladCompleted(Me, New Brisi_SkladCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Brisi_SkladAsync(ByVal Firma As String, ByVal Skladiste As Short)
            Me.Brisi_SkladAsync(Firma, Skladiste, Nothing)
        End Sub

        ''' <summary>
        ''' Skladiste goes into the array boxed as a Short, as OnBeginBrisi_Sklad expects.
        ''' </summary>
        Public Overloads Sub Brisi_SkladAsync(ByVal Firma As String, ByVal Skladiste As Short, ByVal userState As Object)
            If (Me.onBeginBrisi_SkladDelegate Is Nothing) Then
                Me.onBeginBrisi_SkladDelegate = AddressOf Me.OnBeginBrisi_Sklad
            End If
            If (Me.onEndBrisi_SkladDelegate Is Nothing) Then
                Me.onEndBrisi_SkladDelegate = AddressOf Me.OnEndBrisi_Sklad
            End If
            If (Me.onBrisi_SkladCompletedDelegate Is Nothing) Then
                Me.onBrisi_SkladCompletedDelegate = AddressOf Me.OnBrisi_SkladCompleted
            End If
            ' The order Firma, Skladiste must match OnBeginBrisi_Sklad.
            MyBase.InvokeAsync(Me.onBeginBrisi_SkladDelegate, New Object() {Firma, Skladiste}, Me.onEndBrisi_SkladDelegate, Me.onBrisi_SkladCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' AkcijaID is an Integer, wider than the Short used for warehouse numbers.
        ''' </summary>
        Public Function Brisi_SkladAkcija(ByVal FirmaID As String, ByVal AkcijaID As Integer) As String Implements LineWin.CloudArtikli.ICloudArtikli.Brisi_SkladAkcija
            ' AkcijaID is an Integer, the same type Snimi_SkladAkcija returns, so a value from
            ' there can be passed here without conversion.
            Return MyBase.Channel.Brisi_SkladAkcija(FirmaID, AkcijaID)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisi_SkladAkcija(ByVal FirmaID As String, ByVal AkcijaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginBrisi_SkladAkcija
            Return MyBase.Channel.BeginBrisi_SkladAkcija(FirmaID, AkcijaID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisi_SkladAkcija(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndBrisi_SkladAkcija
            Return MyBase.Channel.EndBrisi_SkladAkcija(result)
        End Function

        ''' <summary>
        ''' Index 1 is unboxed as an Integer, matching the Integer parameter of
        ''' Brisi_SkladAkcijaAsync.
        ''' </summary>
        Private Function OnBeginBrisi_SkladAkcija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim AkcijaID As Integer = CType(inValues(1), Integer)
            Return Me.BeginBrisi_SkladAkcija(FirmaID, AkcijaID, callback, asyncState)
        End Function

        Private Function OnEndBrisi_SkladAkcija(ByVal result As System.IAsyncResult) As Object()
            ' The String result becomes index 0 of e.Results.
            Dim retVal As String = Me.EndBrisi_SkladAkcija(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnBrisi_SkladAkcijaCompleted(ByVal state As Object)
            If (Not (Me.Brisi_SkladAkcijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                ' The one-element array is handed on unchanged.
                RaiseEvent Brisi_SkladAkcijaCompleted(Me, New Brisi_SkladAkcijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Brisi_SkladAkcijaAsync(ByVal FirmaID As String, ByVal AkcijaID As Integer)
            Me.Brisi_SkladAkcijaAsync(FirmaID, AkcijaID, Nothing)
        End Sub

        ''' <summary>
        ''' AkcijaID is boxed as an Integer. A Short or Byte passed by the caller is widened by the
        ''' parameter type first, so index 1 always holds an Integer.
        ''' </summary>
        Public Overloads Sub Brisi_SkladAkcijaAsync(ByVal FirmaID As String, ByVal AkcijaID As Integer, ByVal userState As Object)
            If (Me.onBeginBrisi_SkladAkcijaDelegate Is Nothing) Then
                Me.onBeginBrisi_SkladAkcijaDelegate = AddressOf Me.OnBeginBrisi_SkladAkcija
            End If
            If (Me.onEndBrisi_SkladAkcijaDelegate Is Nothing) Then
                Me.onEndBrisi_SkladAkcijaDelegate = AddressOf Me.OnEndBrisi_SkladAkcija
            End If
            If (Me.onBrisi_SkladAkcijaCompletedDelegate Is Nothing) Then
                Me.onBrisi_SkladAkcijaCompletedDelegate = AddressOf Me.OnBrisi_SkladAkcijaCompleted
            End If
            ' The order FirmaID, AkcijaID must match OnBeginBrisi_SkladAkcija.
            MyBase.InvokeAsync(Me.onBeginBrisi_SkladAkcijaDelegate, New Object() {FirmaID, AkcijaID}, Me.onEndBrisi_SkladAkcijaDelegate, Me.onBrisi_SkladAkcijaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' sMessage is in/out and the return value is a Short. A caller storing the result in a
        ''' narrower type needs a range check.
        ''' </summary>
        Public Function Snimi_Sklad(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String) As Short Implements LineWin.CloudArtikli.ICloudArtikli.Snimi_Sklad
            ' The Short result and the new sMessage come from the same reply.
            Return MyBase.Channel.Snimi_Sklad(Firma, isNew, DSS, sMessage)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_Sklad(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginSnimi_Sklad
            ' The current sMessage is sent; its reply value comes only from EndSnimi_Sklad.
            Return MyBase.Channel.BeginSnimi_Sklad(Firma, isNew, DSS, sMessage, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSnimi_Sklad(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Short Implements LineWin.CloudArtikli.ICloudArtikli.EndSnimi_Sklad
            ' sMessage comes first and the IAsyncResult last, as the interface declares it. The
            ' variable passed in is overwritten with the reply's message.
            Return MyBase.Channel.EndSnimi_Sklad(sMessage, result)
        End Function

        ''' <summary>
        ''' The order is Firma, isNew, DSS, sMessage, the same as the array in Snimi_SkladAsync.
        ''' </summary>
        Private Function OnBeginSnimi_Sklad(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim isNew As Boolean = CType(inValues(1), Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
            ' The input message is read from index 3; the reply's message only comes back from
            ' EndSnimi_Sklad.
            Dim sMessage As String = CType(inValues(3), String)
            Return Me.BeginSnimi_Sklad(Firma, isNew, DSS, sMessage, callback, asyncState)
        End Function

        Private Function OnEndSnimi_Sklad(ByVal result As System.IAsyncResult) As Object()
            ' sMessage starts as Nothing only so it can be passed ByRef; End replaces it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' A fault here leaves no array and becomes e.Error.
            Dim retVal As Short = Me.EndSnimi_Sklad(sMessage, result)
            ' Index 0 is the reply message and index 1 the Short result, still boxed as Short.
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnSnimi_SkladCompleted(ByVal state As Object)
            If (Not (Me.Snimi_SkladCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_SkladCompleted(Me, New Snimi_SkladCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' sMessage is ByVal here, so the caller's copy stays as passed. Read the reply from the
        ''' completed event instead.
        ''' </summary>
        Public Overloads Sub Snimi_SkladAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal sMessage As String)
            Me.Snimi_SkladAsync(Firma, isNew, DSS, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' isNew is boxed as a Boolean, and sMessage is stored as the text given now.
        ''' </summary>
        Public Overloads Sub Snimi_SkladAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSnimi_SkladDelegate Is Nothing) Then
                Me.onBeginSnimi_SkladDelegate = AddressOf Me.OnBeginSnimi_Sklad
            End If
            If (Me.onEndSnimi_SkladDelegate Is Nothing) Then
                Me.onEndSnimi_SkladDelegate = AddressOf Me.OnEndSnimi_Sklad
            End If
            If (Me.onSnimi_SkladCompletedDelegate Is Nothing) Then
                Me.onSnimi_SkladCompletedDelegate = AddressOf Me.OnSnimi_SkladCompleted
            End If
            ' The order Firma, isNew, DSS, sMessage must match the four reads in
            ' OnBeginSnimi_Sklad.
            MyBase.InvokeAsync(Me.onBeginSnimi_SkladDelegate, New Object() {Firma, isNew, DSS, sMessage}, Me.onEndSnimi_SkladDelegate, Me.onSnimi_SkladCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' sMsg is in/out and the result is an Integer, unlike the Short returned by Snimi_Sklad.
        ''' </summary>
        Public Function Snimi_SkladAkcija(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMsg As String) As Integer Implements LineWin.CloudArtikli.ICloudArtikli.Snimi_SkladAkcija
            ' Same shape as Snimi_Sklad except for the Integer result and the name sMsg.
            Return MyBase.Channel.Snimi_SkladAkcija(FirmaID, isNew, DSS, sMsg)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_SkladAkcija(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginSnimi_SkladAkcija
            ' The current sMsg is sent; its reply value comes only from EndSnimi_SkladAkcija.
            Return MyBase.Channel.BeginSnimi_SkladAkcija(FirmaID, isNew, DSS, sMsg, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSnimi_SkladAkcija(ByRef sMsg As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudArtikli.ICloudArtikli.EndSnimi_SkladAkcija
            ' sMsg first and IAsyncResult last; the variable passed in is replaced with the
            ' reply's message.
            Return MyBase.Channel.EndSnimi_SkladAkcija(sMsg, result)
        End Function

        ''' <summary>
        ''' The order is FirmaID, isNew, DSS, sMsg, matching Snimi_SkladAkcijaAsync.
        ''' </summary>
        Private Function OnBeginSnimi_SkladAkcija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim isNew As Boolean = CType(inValues(1), Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
            ' sMsg at index 3 is sent as input only; the local is not read again after Begin.
            Dim sMsg As String = CType(inValues(3), String)
            Return Me.BeginSnimi_SkladAkcija(FirmaID, isNew, DSS, sMsg, callback, asyncState)
        End Function

        Private Function OnEndSnimi_SkladAkcija(ByVal result As System.IAsyncResult) As Object()
            ' sMsg starts as Nothing only so it can be passed ByRef.
            Dim sMsg As String = Me.GetDefaultValueForInitialization(Of String)()
            ' A fault here becomes e.Error with no results array.
            Dim retVal As Integer = Me.EndSnimi_SkladAkcija(sMsg, result)
            ' Index 0 is sMsg and index 1 the Integer result.
            Return New Object() {sMsg, retVal}
        End Function

        Private Sub OnSnimi_SkladAkcijaCompleted(ByVal state As Object)
            If (Not (Me.Snimi_SkladAkcijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_SkladAkcijaCompleted(Me, New Snimi_SkladAkcijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' sMsg is ByVal here; the service's message arrives only in the completed event's results.
        ''' </summary>
        Public Overloads Sub Snimi_SkladAkcijaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal sMsg As String)
            Me.Snimi_SkladAkcijaAsync(FirmaID, isNew, DSS, sMsg, Nothing)
        End Sub

        ''' <summary>
        ''' The argument shape matches Snimi_SkladAsync exactly, so the two are easy to confuse;
        ''' only the operation called, the result type and the event raised differ.
        ''' </summary>
        Public Overloads Sub Snimi_SkladAkcijaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal sMsg As String, ByVal userState As Object)
            If (Me.onBeginSnimi_SkladAkcijaDelegate Is Nothing) Then
                Me.onBeginSnimi_SkladAkcijaDelegate = AddressOf Me.OnBeginSnimi_SkladAkcija
            End If
            If (Me.onEndSnimi_SkladAkcijaDelegate Is Nothing) Then
                Me.onEndSnimi_SkladAkcijaDelegate = AddressOf Me.OnEndSnimi_SkladAkcija
            End If
            If (Me.onSnimi_SkladAkcijaCompletedDelegate Is Nothing) Then
                Me.onSnimi_SkladAkcijaCompletedDelegate = AddressOf Me.OnSnimi_SkladAkcijaCompleted
            End If
            ' The order FirmaID, isNew, DSS, sMsg must match OnBeginSnimi_SkladAkcija.
            MyBase.InvokeAsync(Me.onBeginSnimi_SkladAkcijaDelegate, New Object() {FirmaID, isNew, DSS, sMsg}, Me.onEndSnimi_SkladAkcijaDelegate, Me.onSnimi_SkladAkcijaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' tmpID and errMsg are both in/out. Both are sent with the request, and both are
        ''' overwritten from the reply along with the Integer return value.
        ''' </summary>
        Public Function Snimi_ArtikliGrupe(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef tmpID As Integer, ByRef errMsg As String) As Integer Implements LineWin.CloudArtikli.ICloudArtikli.Snimi_ArtikliGrupe
            ' For example, a caller passes tmpID = 0 and errMsg = Nothing. After a successful call
            ' both variables hold whatever the reply carried, and the Integer return value is a
            ' separate result, not a copy of tmpID.
            Return MyBase.Channel.Snimi_ArtikliGrupe(Firma, isNew, DSS, tmpID, errMsg)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_ArtikliGrupe(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef tmpID As Integer, ByRef errMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginSnimi_ArtikliGrupe
            ' The current tmpID and errMsg are sent; their reply values come only from
            ' EndSnimi_ArtikliGrupe.
            Return MyBase.Channel.BeginSnimi_ArtikliGrupe(Firma, isNew, DSS, tmpID, errMsg, callback, asyncState)
        End Function

        ''' <summary>
        ''' Both out parameters come before the IAsyncResult, as in the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSnimi_ArtikliGrupe(ByRef tmpID As Integer, ByRef errMsg As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudArtikli.ICloudArtikli.EndSnimi_ArtikliGrupe
            Return MyBase.Channel.EndSnimi_ArtikliGrupe(tmpID, errMsg, result)
        End Function

        ''' <summary>
        ''' The five values are read in the order Snimi_ArtikliGrupeAsync packs them; tmpID is at
        ''' index 3 and errMsg at index 4.
        ''' </summary>
        Private Function OnBeginSnimi_ArtikliGrupe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim isNew As Boolean = CType(inValues(1), Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
            ' tmpID is sent from index 3. The value the service returns for it only arrives
            ' through EndSnimi_ArtikliGrupe.
            Dim tmpID As Integer = CType(inValues(3), Integer)
            ' errMsg at index 4 is also input only on this path.
            Dim errMsg As String = CType(inValues(4), String)
            Return Me.BeginSnimi_ArtikliGrupe(Firma, isNew, DSS, tmpID, errMsg, callback, asyncState)
        End Function

        Private Function OnEndSnimi_ArtikliGrupe(ByVal result As System.IAsyncResult) As Object()
            ' Both out locals start at their defaults, 0 and Nothing, only so they can be passed
            ' ByRef.
            Dim tmpID As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim errMsg As String = Me.GetDefaultValueForInitialization(Of String)()
            ' tmpID and errMsg are passed before result, matching the End signature. A fault here
            ' becomes e.Error.
            Dim retVal As Integer = Me.EndSnimi_ArtikliGrupe(tmpID, errMsg, result)
            ' Index 0 is tmpID, 1 is errMsg and 2 the Integer result.
            Return New Object() {tmpID, errMsg, retVal}
        End Function

        Private Sub OnSnimi_ArtikliGrupeCompleted(ByVal state As Object)
            If (Not (Me.Snimi_ArtikliGrupeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_ArtikliGrupeCompleted(Me, New Snimi_ArtikliGrupeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' tmpID and errMsg are ByVal here, so neither caller variable changes. The updated values
        ''' are in the completed event's results.
        ''' </summary>
        Public Overloads Sub Snimi_ArtikliGrupeAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal tmpID As Integer, ByVal errMsg As String)
            Me.Snimi_ArtikliGrupeAsync(Firma, isNew, DSS, tmpID, errMsg, Nothing)
        End Sub

        ''' <summary>
        ''' tmpID is boxed as an Integer and errMsg stored as given, so the array holds String,
        ''' Boolean, DataSet, Integer, String in that order.
        ''' </summary>
        Public Overloads Sub Snimi_ArtikliGrupeAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal tmpID As Integer, ByVal errMsg As String, ByVal userState As Object)
            If (Me.onBeginSnimi_ArtikliGrupeDelegate Is Nothing) Then
                Me.onBeginSnimi_ArtikliGrupeDelegate = AddressOf Me.OnBeginSnimi_ArtikliGrupe
            End If
            If (Me.onEndSnimi_ArtikliGrupeDelegate Is Nothing) Then
                Me.onEndSnimi_ArtikliGrupeDelegate = AddressOf Me.OnEndSnimi_ArtikliGrupe
            End If
            If (Me.onSnimi_ArtikliGrupeCompletedDelegate Is Nothing) Then
                Me.onSnimi_ArtikliGrupeCompletedDelegate = AddressOf Me.OnSnimi_ArtikliGrupeCompleted
            End If
            ' The order Firma, isNew, DSS, tmpID, errMsg must match the five reads in
            ' OnBeginSnimi_ArtikliGrupe.
            MyBase.InvokeAsync(Me.onBeginSnimi_ArtikliGrupeDelegate, New Object() {Firma, isNew, DSS, tmpID, errMsg}, Me.onEndSnimi_ArtikliGrupeDelegate, Me.onSnimi_ArtikliGrupeCompletedDelegate, userState)
        End Sub

        Public Function Brisi_ArtikliGrupe(ByVal Firma As String, ByVal Grupa As String) As String Implements LineWin.CloudArtikli.ICloudArtikli.Brisi_ArtikliGrupe
            ' The String reply is returned unread.
            Return MyBase.Channel.Brisi_ArtikliGrupe(Firma, Grupa)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisi_ArtikliGrupe(ByVal Firma As String, ByVal Grupa As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginBrisi_ArtikliGrupe
            Return MyBase.Channel.BeginBrisi_ArtikliGrupe(Firma, Grupa, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisi_ArtikliGrupe(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndBrisi_ArtikliGrupe
            Return MyBase.Channel.EndBrisi_ArtikliGrupe(result)
        End Function

        ''' <summary>
        ''' Index 0 is Firma and 1 Grupa, matching Brisi_ArtikliGrupeAsync.
        ''' </summary>
        Private Function OnBeginBrisi_ArtikliGrupe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim Grupa As String = CType(inValues(1), String)
            Return Me.BeginBrisi_ArtikliGrupe(Firma, Grupa, callback, asyncState)
        End Function

        Private Function OnEndBrisi_ArtikliGrupe(ByVal result As System.IAsyncResult) As Object()
            ' One-element array; a failure becomes e.Error.
            Dim retVal As String = Me.EndBrisi_ArtikliGrupe(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnBrisi_ArtikliGrupeCompleted(ByVal state As Object)
            If (Not (Me.Brisi_ArtikliGrupeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_ArtikliGrupeCompleted(Me, New Brisi_ArtikliGrupeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Brisi_ArtikliGrupeAsync(ByVal Firma As String, ByVal Grupa As String)
            Me.Brisi_ArtikliGrupeAsync(Firma, Grupa, Nothing)
        End Sub

        ''' <summary>
        ''' Firma and Grupa are both Strings, so swapping them compiles.
        ''' </summary>
        Public Overloads Sub Brisi_ArtikliGrupeAsync(ByVal Firma As String, ByVal Grupa As String, ByVal userState As Object)
            If (Me.onBeginBrisi_ArtikliGrupeDelegate Is Nothing) Then
                Me.onBeginBrisi_ArtikliGrupeDelegate = AddressOf Me.OnBeginBrisi_ArtikliGrupe
            End If
            If (Me.onEndBrisi_ArtikliGrupeDelegate Is Nothing) Then
                Me.onEndBrisi_ArtikliGrupeDelegate = AddressOf Me.OnEndBrisi_ArtikliGrupe
            End If
            If (Me.onBrisi_ArtikliGrupeCompletedDelegate Is Nothing) Then
                Me.onBrisi_ArtikliGrupeCompletedDelegate = AddressOf Me.OnBrisi_ArtikliGrupeCompleted
            End If
            ' The order Firma, Grupa must match OnBeginBrisi_ArtikliGrupe.
            MyBase.InvokeAsync(Me.onBeginBrisi_ArtikliGrupeDelegate, New Object() {Firma, Grupa}, Me.onEndBrisi_ArtikliGrupeDelegate, Me.onBrisi_ArtikliGrupeCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' DT is sent as a DataTable on its own, not inside a DataSet. It needs a TableName,
        ''' because serializing a DataTable without a name throws.
        ''' </summary>
        Public Function OsvjeziPravaNaSkladistu(ByVal Firma As String, ByVal skladiste As Short, ByVal DT As System.Data.DataTable, ByVal isNew As Boolean) As String Implements LineWin.CloudArtikli.ICloudArtikli.OsvjeziPravaNaSkladistu
            ' isNew travels last, after the table. The String reply is returned unread.
            Return MyBase.Channel.OsvjeziPravaNaSkladistu(Firma, skladiste, DT, isNew)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginOsvjeziPravaNaSkladistu(ByVal Firma As String, ByVal skladiste As Short, ByVal DT As System.Data.DataTable, ByVal isNew As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginOsvjeziPravaNaSkladistu
            Return MyBase.Channel.BeginOsvjeziPravaNaSkladistu(Firma, skladiste, DT, isNew, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndOsvjeziPravaNaSkladistu(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndOsvjeziPravaNaSkladistu
            Return MyBase.Channel.EndOsvjeziPravaNaSkladistu(result)
        End Function

        ''' <summary>
        ''' The order is Firma, skladiste, DT, isNew, matching OsvjeziPravaNaSkladistuAsync.
        ''' </summary>
        Private Function OnBeginOsvjeziPravaNaSkladistu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            ' skladiste comes back from a boxed Short.
            Dim skladiste As Short = CType(inValues(1), Short)
            ' The table is the same object passed to OsvjeziPravaNaSkladistuAsync. Changes made to
            ' it before the request is sent are part of what goes out.
            Dim DT As System.Data.DataTable = CType(inValues(2), System.Data.DataTable)
            ' isNew at index 3 comes from a boxed Boolean.
            Dim isNew As Boolean = CType(inValues(3), Boolean)
            Return Me.BeginOsvjeziPravaNaSkladistu(Firma, skladiste, DT, isNew, callback, asyncState)
        End Function

        Private Function OnEndOsvjeziPravaNaSkladistu(ByVal result As System.IAsyncResult) As Object()
            ' The String result becomes index 0 of e.Results.
            Dim retVal As String = Me.EndOsvjeziPravaNaSkladistu(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnOsvjeziPravaNaSkladistuCompleted(ByVal state As Object)
            If (Not (Me.OsvjeziPravaNaSkladistuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent OsvjeziPravaNaSkladistuCompleted(Me, New OsvjeziPravaNaSkladistuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub OsvjeziPravaNaSkladistuAsync(ByVal Firma As String, ByVal skladiste As Short, ByVal DT As System.Data.DataTable, ByVal isNew As Boolean)
            Me.OsvjeziPravaNaSkladistuAsync(Firma, skladiste, DT, isNew, Nothing)
        End Sub

        Public Overloads Sub OsvjeziPravaNaSkladistuAsync(ByVal Firma As String, ByVal skladiste As Short, ByVal DT As System.Data.DataTable, ByVal isNew As Boolean, ByVal userState As Object)
            If (Me.onBeginOsvjeziPravaNaSkladistuDelegate Is Nothing) Then
                Me.onBeginOsvjeziPravaNaSkladistuDelegate = AddressOf Me.OnBeginOsvjeziPravaNaSkladistu
            End If
            If (Me.onEndOsvjeziPravaNaSkladistuDelegate Is Nothing) Then
                Me.onEndOsvjeziPravaNaSkladistuDelegate = AddressOf Me.OnEndOsvjeziPravaNaSkladistu
            End If
            If (Me.onOsvjeziPravaNaSkladistuCompletedDelegate Is Nothing) Then
                Me.onOsvjeziPravaNaSkladistuCompletedDelegate = AddressOf Me.OnOsvjeziPravaNaSkladistuCompleted
            End If
            ' The order Firma, skladiste, DT, isNew must match OnBeginOsvjeziPravaNaSkladistu.
            MyBase.InvokeAsync(Me.onBeginOsvjeziPravaNaSkladistuDelegate, New Object() {Firma, skladiste, DT, isNew}, Me.onEndOsvjeziPravaNaSkladistuDelegate, Me.onOsvjeziPravaNaSkladistuCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Ja is sent as a plain String. The reply is a single String.
        ''' </summary>
        Public Function DodajMeneNaSvaSkladista(ByVal FirmaID As String, ByVal Ja As String) As String Implements LineWin.CloudArtikli.ICloudArtikli.DodajMeneNaSvaSkladista
            ' FirmaID and Ja are both Strings, so swapping them compiles.
            Return MyBase.Channel.DodajMeneNaSvaSkladista(FirmaID, Ja)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginDodajMeneNaSvaSkladista(ByVal FirmaID As String, ByVal Ja As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginDodajMeneNaSvaSkladista
            Return MyBase.Channel.BeginDodajMeneNaSvaSkladista(FirmaID, Ja, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndDodajMeneNaSvaSkladista(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndDodajMeneNaSvaSkladista
            Return MyBase.Channel.EndDodajMeneNaSvaSkladista(result)
        End Function

        ''' <summary>
        ''' Index 0 is FirmaID and 1 is Ja, matching the array in DodajMeneNaSvaSkladistaAsync.
        ''' </summary>
        Private Function OnBeginDodajMeneNaSvaSkladista(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim Ja As String = CType(inValues(1), String)
            Return Me.BeginDodajMeneNaSvaSkladista(FirmaID, Ja, callback, asyncState)
        End Function

        Private Function OnEndDodajMeneNaSvaSkladista(ByVal result As System.IAsyncResult) As Object()
            ' One-element array; a fault becomes e.Error.
            Dim retVal As String = Me.EndDodajMeneNaSvaSkladista(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnDodajMeneNaSvaSkladistaCompleted(ByVal state As Object)
            If (Not (Me.DodajMeneNaSvaSkladistaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent DodajMeneNaSvaSkladistaCompleted(Me, New DodajMeneNaSvaSkladistaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub DodajMeneNaSvaSkladistaAsync(ByVal FirmaID As String, ByVal Ja As String)
            Me.DodajMeneNaSvaSkladistaAsync(FirmaID, Ja, Nothing)
        End Sub

        Public Overloads Sub DodajMeneNaSvaSkladistaAsync(ByVal FirmaID As String, ByVal Ja As String, ByVal userState As Object)
            If (Me.onBeginDodajMeneNaSvaSkladistaDelegate Is Nothing) Then
                Me.onBeginDodajMeneNaSvaSkladistaDelegate = AddressOf Me.OnBeginDodajMeneNaSvaSkladista
            End If
            If (Me.onEndDodajMeneNaSvaSkladistaDelegate Is Nothing) Then
                Me.onEndDodajMeneNaSvaSkladistaDelegate = AddressOf Me.OnEndDodajMeneNaSvaSkladista
            End If
            If (Me.onDodajMeneNaSvaSkladistaCompletedDelegate Is Nothing) Then
                Me.onDodajMeneNaSvaSkladistaCompletedDelegate = AddressOf Me.OnDodajMeneNaSvaSkladistaCompleted
            End If
            ' The order FirmaID, Ja must match OnBeginDodajMeneNaSvaSkladista.
            MyBase.InvokeAsync(Me.onBeginDodajMeneNaSvaSkladistaDelegate, New Object() {FirmaID, Ja}, Me.onEndDodajMeneNaSvaSkladistaDelegate, Me.onDodajMeneNaSvaSkladistaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' sMessage is ByVal here, unlike the journal and save calls. No message comes back through
        ''' it; the only output is the returned DataSet.
        ''' </summary>
        Public Function PopulateGridPrava(ByVal Firma As String, ByVal sMessage As String) As System.Data.DataSet Implements LineWin.CloudArtikli.ICloudArtikli.PopulateGridPrava
            ' The DataSet is returned as it came out of the reply. This client does not check
            ' whether it holds any tables or rows.
            Return MyBase.Channel.PopulateGridPrava(Firma, sMessage)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginPopulateGridPrava(ByVal Firma As String, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginPopulateGridPrava
            Return MyBase.Channel.BeginPopulateGridPrava(Firma, sMessage, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndPopulateGridPrava(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudArtikli.ICloudArtikli.EndPopulateGridPrava
            Return MyBase.Channel.EndPopulateGridPrava(result)
        End Function

        ''' <summary>
        ''' Index 0 is Firma and 1 sMessage. The message is input only for this operation.
        ''' </summary>
        Private Function OnBeginPopulateGridPrava(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim sMessage As String = CType(inValues(1), String)
            Return Me.BeginPopulateGridPrava(Firma, sMessage, callback, asyncState)
        End Function

        Private Function OnEndPopulateGridPrava(ByVal result As System.IAsyncResult) As Object()
            ' A single-element array holding the DataSet.
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridPrava(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnPopulateGridPravaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridPravaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridPravaCompleted(Me, New PopulateGridPravaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub PopulateGridPravaAsync(ByVal Firma As String, ByVal sMessage As String)
            Me.PopulateGridPravaAsync(Firma, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' sMessage is sent as given. The completed event brings back only the DataSet.
        ''' </summary>
        Public Overloads Sub PopulateGridPravaAsync(ByVal Firma As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridPravaDelegate Is Nothing) Then
                Me.onBeginPopulateGridPravaDelegate = AddressOf Me.OnBeginPopulateGridPrava
            End If
            If (Me.onEndPopulateGridPravaDelegate Is Nothing) Then
                Me.onEndPopulateGridPravaDelegate = AddressOf Me.OnEndPopulateGridPrava
            End If
            If (Me.onPopulateGridPravaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridPravaCompletedDelegate = AddressOf Me.OnPopulateGridPravaCompleted
            End If
            ' The order Firma, sMessage must match OnBeginPopulateGridPrava.
            MyBase.InvokeAsync(Me.onBeginPopulateGridPravaDelegate, New Object() {Firma, sMessage}, Me.onEndPopulateGridPravaDelegate, Me.onPopulateGridPravaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Returns a Long. A caller storing it in an Integer needs a range check, because values
        ''' above 2147483647 overflow.
        ''' </summary>
        Public Function Artikli_DajSljedeciBroj(ByVal FirmaID As String) As Long Implements LineWin.CloudArtikli.ICloudArtikli.Artikli_DajSljedeciBroj
            ' Each call asks the service again. This client keeps no counter of its own, so two
            ' calls in a row are two separate requests.
            Return MyBase.Channel.Artikli_DajSljedeciBroj(FirmaID)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginArtikli_DajSljedeciBroj(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginArtikli_DajSljedeciBroj
            Return MyBase.Channel.BeginArtikli_DajSljedeciBroj(FirmaID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndArtikli_DajSljedeciBroj(ByVal result As System.IAsyncResult) As Long Implements LineWin.CloudArtikli.ICloudArtikli.EndArtikli_DajSljedeciBroj
            Return MyBase.Channel.EndArtikli_DajSljedeciBroj(result)
        End Function

        ''' <summary>
        ''' Only one value goes in; index 0 is FirmaID.
        ''' </summary>
        Private Function OnBeginArtikli_DajSljedeciBroj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Return Me.BeginArtikli_DajSljedeciBroj(FirmaID, callback, asyncState)
        End Function

        Private Function OnEndArtikli_DajSljedeciBroj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Long = Me.EndArtikli_DajSljedeciBroj(result)
            ' The result is boxed as Long. Unboxing it with DirectCast to Integer throws
            ' InvalidCastException.
            Return New Object() {retVal}
        End Function

        Private Sub OnArtikli_DajSljedeciBrojCompleted(ByVal state As Object)
            If (Not (Me.Artikli_DajSljedeciBrojCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent Artikli_DajSljedeciBrojCompleted(Me, New Artikli_DajSljedeciBrojCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Artikli_DajSljedeciBrojAsync(ByVal FirmaID As String)
            ' With userState Nothing, overlapping requests cannot be told apart by e.UserState.
            Me.Artikli_DajSljedeciBrojAsync(FirmaID, Nothing)
        End Sub

        ''' <summary>
        ''' The result arrives in Artikli_DajSljedeciBrojCompleted as a boxed Long.
        ''' </summary>
        Public Overloads Sub Artikli_DajSljedeciBrojAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginArtikli_DajSljedeciBrojDelegate Is Nothing) Then
                Me.onBeginArtikli_DajSljedeciBrojDelegate = AddressOf Me.OnBeginArtikli_DajSljedeciBroj
            End If
            If (Me.onEndArtikli_DajSljedeciBrojDelegate Is Nothing) Then
                Me.onEndArtikli_DajSljedeciBrojDelegate = AddressOf Me.OnEndArtikli_DajSljedeciBroj
            End If
            If (Me.onArtikli_DajSljedeciBrojCompletedDelegate Is Nothing) Then
                Me.onArtikli_DajSljedeciBrojCompletedDelegate = AddressOf Me.OnArtikli_DajSljedeciBrojCompleted
            End If
            ' The array has a single element, FirmaID, read back at index 0.
            MyBase.InvokeAsync(Me.onBeginArtikli_DajSljedeciBrojDelegate, New Object() {FirmaID}, Me.onEndArtikli_DajSljedeciBrojDelegate, Me.onArtikli_DajSljedeciBrojCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' There is no return value; whether DS was applied is only known from the absence of an
        ''' exception.
        ''' </summary>
        Public Sub Artikli_OsvjeziZamjenskiGS(ByVal Firma As String, ByVal DS As System.Data.DataSet) Implements LineWin.CloudArtikli.ICloudArtikli.Artikli_OsvjeziZamjenskiGS
            ' The call blocks until the service replies or a fault is thrown.
            MyBase.Channel.Artikli_OsvjeziZamjenskiGS(Firma, DS)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginArtikli_OsvjeziZamjenskiGS(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginArtikli_OsvjeziZamjenskiGS
            Return MyBase.Channel.BeginArtikli_OsvjeziZamjenskiGS(Firma, DS, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Sub EndArtikli_OsvjeziZamjenskiGS(ByVal result As System.IAsyncResult) Implements LineWin.CloudArtikli.ICloudArtikli.EndArtikli_OsvjeziZamjenskiGS
            ' Needed to observe a fault, as there is no return value.
            MyBase.Channel.EndArtikli_OsvjeziZamjenskiGS(result)
        End Sub

        ''' <summary>
        ''' Index 0 is Firma and 1 the DataSet, matching Artikli_OsvjeziZamjenskiGSAsync.
        ''' </summary>
        Private Function OnBeginArtikli_OsvjeziZamjenskiGS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim DS As System.Data.DataSet = CType(inValues(1), System.Data.DataSet)
            Return Me.BeginArtikli_OsvjeziZamjenskiGS(Firma, DS, callback, asyncState)
        End Function

        ''' <summary>
        ''' There are no results, so Nothing is returned; OnArtikli_OsvjeziZamjenskiGSCompleted
        ''' raises plain AsyncCompletedEventArgs.
        ''' </summary>
        Private Function OnEndArtikli_OsvjeziZamjenskiGS(ByVal result As System.IAsyncResult) As Object()
            ' A fault here becomes e.Error in Artikli_OsvjeziZamjenskiGSCompleted.
            Me.EndArtikli_OsvjeziZamjenskiGS(result)
            Return Nothing
        End Function

        Private Sub OnArtikli_OsvjeziZamjenskiGSCompleted(ByVal state As Object)
            If (Not (Me.Artikli_OsvjeziZamjenskiGSCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent Artikli_OsvjeziZamjenskiGSCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Artikli_OsvjeziZamjenskiGSAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet)
            Me.Artikli_OsvjeziZamjenskiGSAsync(Firma, DS, Nothing)
        End Sub

        ''' <summary>
        ''' Returns at once. Handlers must check e.Error, as there is no result to confirm the
        ''' update.
        ''' </summary>
        Public Overloads Sub Artikli_OsvjeziZamjenskiGSAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginArtikli_OsvjeziZamjenskiGSDelegate Is Nothing) Then
                Me.onBeginArtikli_OsvjeziZamjenskiGSDelegate = AddressOf Me.OnBeginArtikli_OsvjeziZamjenskiGS
            End If
            If (Me.onEndArtikli_OsvjeziZamjenskiGSDelegate Is Nothing) Then
                Me.onEndArtikli_OsvjeziZamjenskiGSDelegate = AddressOf Me.OnEndArtikli_OsvjeziZamjenskiGS
            End If
            If (Me.onArtikli_OsvjeziZamjenskiGSCompletedDelegate Is Nothing) Then
                Me.onArtikli_OsvjeziZamjenskiGSCompletedDelegate = AddressOf Me.OnArtikli_OsvjeziZamjenskiGSCompleted
            End If
            ' The order Firma, DS must match OnBeginArtikli_OsvjeziZamjenskiGS.
            MyBase.InvokeAsync(Me.onBeginArtikli_OsvjeziZamjenskiGSDelegate, New Object() {Firma, DS}, Me.onEndArtikli_OsvjeziZamjenskiGSDelegate, Me.onArtikli_OsvjeziZamjenskiGSCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' The whole DataSet travels in one message, so the size of an import is bounded by the
        ''' message size limits of the binding in use. samoNovi is sent as given.
        ''' </summary>
        Public Function ImportArtikalaDBF(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal samoNovi As Boolean) As String Implements LineWin.CloudArtikli.ICloudArtikli.ImportArtikalaDBF
            ' samoNovi is sent as a Boolean. The String reply is returned unread.
            Return MyBase.Channel.ImportArtikalaDBF(FirmaID, DS, samoNovi)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginImportArtikalaDBF(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal samoNovi As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginImportArtikalaDBF
            Return MyBase.Channel.BeginImportArtikalaDBF(FirmaID, DS, samoNovi, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndImportArtikalaDBF(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudArtikli.ICloudArtikli.EndImportArtikalaDBF
            Return MyBase.Channel.EndImportArtikalaDBF(result)
        End Function

        Private Function OnBeginImportArtikalaDBF(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is FirmaID, 1 is the DataSet and 2 is samoNovi, matching
            ' ImportArtikalaDBFAsync.
            Dim FirmaID As String = CType(inValues(0), String)
            Dim DS As System.Data.DataSet = CType(inValues(1), System.Data.DataSet)
            Dim samoNovi As Boolean = CType(inValues(2), Boolean)
            Return Me.BeginImportArtikalaDBF(FirmaID, DS, samoNovi, callback, asyncState)
        End Function

        Private Function OnEndImportArtikalaDBF(ByVal result As System.IAsyncResult) As Object()
            ' The String result becomes index 0 of e.Results.
            Dim retVal As String = Me.EndImportArtikalaDBF(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnImportArtikalaDBFCompleted(ByVal state As Object)
            If (Not (Me.ImportArtikalaDBFCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportArtikalaDBFCompleted(Me, New ImportArtikalaDBFCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub ImportArtikalaDBFAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal samoNovi As Boolean)
            ' With userState Nothing, overlapping imports cannot be told apart by e.UserState.
            Me.ImportArtikalaDBFAsync(FirmaID, DS, samoNovi, Nothing)
        End Sub

        Public Overloads Sub ImportArtikalaDBFAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal samoNovi As Boolean, ByVal userState As Object)
            If (Me.onBeginImportArtikalaDBFDelegate Is Nothing) Then
                Me.onBeginImportArtikalaDBFDelegate = AddressOf Me.OnBeginImportArtikalaDBF
            End If
            If (Me.onEndImportArtikalaDBFDelegate Is Nothing) Then
                Me.onEndImportArtikalaDBFDelegate = AddressOf Me.OnEndImportArtikalaDBF
            End If
            If (Me.onImportArtikalaDBFCompletedDelegate Is Nothing) Then
                Me.onImportArtikalaDBFCompletedDelegate = AddressOf Me.OnImportArtikalaDBFCompleted
            End If
            ' The call returns at once. A large DataSet is serialized in the background, and any
            ' error, including an oversized message, arrives as e.Error.
            MyBase.InvokeAsync(Me.onBeginImportArtikalaDBFDelegate, New Object() {FirmaID, DS, samoNovi}, Me.onEndImportArtikalaDBFDelegate, Me.onImportArtikalaDBFCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' sMessage is in/out. The returned DataSet and the reply's message both come from the same
        ''' reply.
        ''' </summary>
        Public Function CRM_Artikal_Journal(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudArtikli.ICloudArtikli.CRM_Artikal_Journal
            ' Sifra and Jezik are both Strings after FirmaID, so swapping them compiles.
            Return MyBase.Channel.CRM_Artikal_Journal(FirmaID, Sifra, Jezik, sMessage)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginCRM_Artikal_Journal(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginCRM_Artikal_Journal
            ' The current sMessage is sent; its reply value comes from EndCRM_Artikal_Journal.
            Return MyBase.Channel.BeginCRM_Artikal_Journal(FirmaID, Sifra, Jezik, sMessage, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndCRM_Artikal_Journal(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudArtikli.ICloudArtikli.EndCRM_Artikal_Journal
            ' sMessage first and IAsyncResult last, matching the interface. The variable passed in
            ' is overwritten.
            Return MyBase.Channel.EndCRM_Artikal_Journal(sMessage, result)
        End Function

        ''' <summary>
        ''' The order is FirmaID, Sifra, Jezik, sMessage, matching CRM_Artikal_JournalAsync.
        ''' </summary>
        Private Function OnBeginCRM_Artikal_Journal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim Sifra As String = CType(inValues(1), String)
            Dim Jezik As String = CType(inValues(2), String)
            ' The input message is taken from index 3; the reply's message only comes back from
            ' End.
            Dim sMessage As String = CType(inValues(3), String)
            Return Me.BeginCRM_Artikal_Journal(FirmaID, Sifra, Jezik, sMessage, callback, asyncState)
        End Function

        Private Function OnEndCRM_Artikal_Journal(ByVal result As System.IAsyncResult) As Object()
            ' sMessage starts as Nothing only so it can be passed ByRef.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' A fault here becomes e.Error with no results array.
            Dim retVal As System.Data.DataSet = Me.EndCRM_Artikal_Journal(sMessage, result)
            ' Index 0 is the reply message and index 1 the DataSet.
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnCRM_Artikal_JournalCompleted(ByVal state As Object)
            If (Not (Me.CRM_Artikal_JournalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_Artikal_JournalCompleted(Me, New CRM_Artikal_JournalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' sMessage is ByVal, so the caller's variable is not updated. Read the reply's message
        ''' from the completed event.
        ''' </summary>
        Public Overloads Sub CRM_Artikal_JournalAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByVal sMessage As String)
            Me.CRM_Artikal_JournalAsync(FirmaID, Sifra, Jezik, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' sMessage is stored as given at call time, so later changes to the caller's variable are
        ''' not sent.
        ''' </summary>
        Public Overloads Sub CRM_Artikal_JournalAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginCRM_Artikal_JournalDelegate Is Nothing) Then
                Me.onBeginCRM_Artikal_JournalDelegate = AddressOf Me.OnBeginCRM_Artikal_Journal
            End If
            If (Me.onEndCRM_Artikal_JournalDelegate Is Nothing) Then
                Me.onEndCRM_Artikal_JournalDelegate = AddressOf Me.OnEndCRM_Artikal_Journal
            End If
            If (Me.onCRM_Artikal_JournalCompletedDelegate Is Nothing) Then
                Me.onCRM_Artikal_JournalCompletedDelegate = AddressOf Me.OnCRM_Artikal_JournalCompleted
            End If
            ' The order FirmaID, Sifra, Jezik, sMessage must match OnBeginCRM_Artikal_Journal.
            MyBase.InvokeAsync(Me.onBeginCRM_Artikal_JournalDelegate, New Object() {FirmaID, Sifra, Jezik, sMessage}, Me.onEndCRM_Artikal_JournalDelegate, Me.onCRM_Artikal_JournalCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' VD is an Integer. sMessage is in/out, as in CRM_Artikal_Journal.
        ''' </summary>
        Public Function CRM_VrstaDokumenta_Journal(ByVal FirmaID As String, ByVal VD As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudArtikli.ICloudArtikli.CRM_VrstaDokumenta_Journal
            ' VD is an Integer, so a caller holding a Long must narrow it first, and that
            ' narrowing throws OverflowException above 2147483647.
            Return MyBase.Channel.CRM_VrstaDokumenta_Journal(FirmaID, VD, Jezik, sMessage)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginCRM_VrstaDokumenta_Journal(ByVal FirmaID As String, ByVal VD As Integer, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudArtikli.ICloudArtikli.BeginCRM_VrstaDokumenta_Journal
            ' The current sMessage is sent; its reply value comes from
            ' EndCRM_VrstaDokumenta_Journal.
            Return MyBase.Channel.BeginCRM_VrstaDokumenta_Journal(FirmaID, VD, Jezik, sMessage, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndCRM_VrstaDokumenta_Journal(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudArtikli.ICloudArtikli.EndCRM_VrstaDokumenta_Journal
            ' sMessage first and IAsyncResult last; the variable passed in is overwritten with the
            ' reply's message.
            Return MyBase.Channel.EndCRM_VrstaDokumenta_Journal(sMessage, result)
        End Function

        ''' <summary>
        ''' VD at index 1 is an Integer; the other values are Strings.
        ''' </summary>
        Private Function OnBeginCRM_VrstaDokumenta_Journal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim VD As Integer = CType(inValues(1), Integer)
            Dim Jezik As String = CType(inValues(2), String)
            ' sMessage at index 3 is input only on this path.
            Dim sMessage As String = CType(inValues(3), String)
            Return Me.BeginCRM_VrstaDokumenta_Journal(FirmaID, VD, Jezik, sMessage, callback, asyncState)
        End Function

        Private Function OnEndCRM_VrstaDokumenta_Journal(ByVal result As System.IAsyncResult) As Object()
            ' sMessage starts as Nothing only so it can be passed ByRef.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' A fault here becomes e.Error with no results array.
            Dim retVal As System.Data.DataSet = Me.EndCRM_VrstaDokumenta_Journal(sMessage, result)
            ' Index 0 is the reply message and index 1 the DataSet, the same layout as
            ' CRM_Artikal_Journal.
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnCRM_VrstaDokumenta_JournalCompleted(ByVal state As Object)
            If (Not (Me.CRM_VrstaDokumenta_JournalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudArtikli.ICloudArtikli).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_VrstaDokumenta_JournalCompleted(Me, New CRM_VrstaDokumenta_JournalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' sMessage is ByVal here; the reply's message only arrives in the completed event's
        ''' results.
        ''' </summary>
        Public Overloads Sub CRM_VrstaDokumenta_JournalAsync(ByVal FirmaID As String, ByVal VD As Integer, ByVal Jezik As String, ByVal sMessage As String)
            Me.CRM_VrstaDokumenta_JournalAsync(FirmaID, VD, Jezik, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' VD is boxed as an Integer, so the CType in OnBeginCRM_VrstaDokumenta_Journal returns the
        ''' same number.
        ''' </summary>
        Public Overloads Sub CRM_VrstaDokumenta_JournalAsync(ByVal FirmaID As String, ByVal VD As Integer, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginCRM_VrstaDokumenta_JournalDelegate Is Nothing) Then
                Me.onBeginCRM_VrstaDokumenta_JournalDelegate = AddressOf Me.OnBeginCRM_VrstaDokumenta_Journal
            End If
            If (Me.onEndCRM_VrstaDokumenta_JournalDelegate Is Nothing) Then
                Me.onEndCRM_VrstaDokumenta_JournalDelegate = AddressOf Me.OnEndCRM_VrstaDokumenta_Journal
            End If
            If (Me.onCRM_VrstaDokumenta_JournalCompletedDelegate Is Nothing) Then
                Me.onCRM_VrstaDokumenta_JournalCompletedDelegate = AddressOf Me.OnCRM_VrstaDokumenta_JournalCompleted
            End If
            ' The order FirmaID, VD, Jezik, sMessage must match OnBeginCRM_VrstaDokumenta_Journal.
            MyBase.InvokeAsync(Me.onBeginCRM_VrstaDokumenta_JournalDelegate, New Object() {FirmaID, VD, Jezik, sMessage}, Me.onEndCRM_VrstaDokumenta_JournalDelegate, Me.onCRM_VrstaDokumenta_JournalCompletedDelegate, userState)
        End Sub

    End Class

End Namespace
