' Gives the LineWin program typed calls to the CloudRMServisi WCF service. The service operations
' covered are CD_AzuriranjeJednogArtikla, CD_Import, OsvjeziNCnaFakturi,
' PrenesiFakturuNaNovoSkladiste, PromjenaPartneraNaDokumentu, LoadZavisniTrosak and
' PopulateGridOstaliZag. Each operation has up to three forms: a blocking call, a Begin/End pair
' that forwards to the ClientBase channel, and an event-based XxxAsync call. In the event form,
' XxxAsync caches three delegates and hands the arguments to InvokeAsync as a positional object
' array. The base class then calls OnBeginXxx to unpack the array and start the Begin call,
' OnEndXxx to finish it and pack the reply, and OnXxxCompleted to raise the Completed event.
' LoadZavisniTrosak and PopulateGridOstaliZag wrap their parameters in a request object and split
' the ServisiResponseDT reply into a returned DataTable and a ByRef sOdgovor string.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Begin half of the asynchronous pattern for CD_AzuriranjeJednogArtikla. It passes all ten
        ''' values, the callback and the state straight to the channel. Call
        ''' EndCD_AzuriranjeJednogArtikla with the returned IAsyncResult to get the string reply.
        ''' The EditorBrowsable Advanced attribute only hides this method from default IntelliSense
        ''' lists; it does not change behaviour.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCD_AzuriranjeJednogArtikla(ByVal FirmaID As String, ByVal iId As Integer, ByVal Sifra As String, ByVal Naziv As String, ByVal NCNeto As Decimal, ByVal PopustPos As Decimal, ByVal Marza As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal status As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginCD_AzuriranjeJednogArtikla
            Return MyBase.Channel.BeginCD_AzuriranjeJednogArtikla(FirmaID, iId, Sifra, Naziv, NCNeto, PopustPos, Marza, VPC, MPC, status, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginCD_AzuriranjeJednogArtikla and blocks if the reply
        ''' has not arrived yet. A service fault or communication error is thrown here, not in the
        ''' Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCD_AzuriranjeJednogArtikla(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndCD_AzuriranjeJednogArtikla
            Return MyBase.Channel.EndCD_AzuriranjeJednogArtikla(result)
        End Function
        
        ''' <summary>
        ''' Adapter that InvokeAsync calls with the array built in CD_AzuriranjeJednogArtiklaAsync.
        ''' Each value must be read at the index where it was written; for example, slot 0 is
        ''' FirmaID and slot 9 is status. If an element moves in one place but not the other, the
        ''' cast fails or a value lands in the wrong parameter.
        ''' </summary>
        Private Function OnBeginCD_AzuriranjeJednogArtikla(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iId As Integer = CType(inValues(1),Integer)
            Dim Sifra As String = CType(inValues(2),String)
            Dim Naziv As String = CType(inValues(3),String)
            Dim NCNeto As Decimal = CType(inValues(4),Decimal)
            Dim PopustPos As Decimal = CType(inValues(5),Decimal)
            Dim Marza As Decimal = CType(inValues(6),Decimal)
            Dim VPC As Decimal = CType(inValues(7),Decimal)
            Dim MPC As Decimal = CType(inValues(8),Decimal)
            ' status arrives boxed as Object, and CType converts it at run time, so slot 9 must
            ' hold a value that converts to Short.
            Dim status As Short = CType(inValues(9),Short)
            Return Me.BeginCD_AzuriranjeJednogArtikla(FirmaID, iId, Sifra, Naziv, NCNeto, PopustPos, Marza, VPC, MPC, status, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calls End and wraps the single string reply in a one-element array, which the completion
        ''' step receives as e.Results. Because End runs inside InvokeAsync, an exception here
        ''' reaches handlers through e.Error instead of the original caller.
        ''' </summary>
        Private Function OnEndCD_AzuriranjeJednogArtikla(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndCD_AzuriranjeJednogArtikla(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync posts the completion. state is the base class's
        ''' InvokeAsyncCompletedEventArgs, and its Results, Error, Cancelled and UserState are
        ''' copied into the operation-specific event args.
        ''' </summary>
        Private Sub OnCD_AzuriranjeJednogArtiklaCompleted(ByVal state As Object)
            ' CD_AzuriranjeJednogArtiklaCompletedEvent is the hidden backing field Visual Basic
            ' creates for the event. Testing it first skips the cast and the allocation when no
            ' handler is attached.
            If (Not (Me.CD_AzuriranjeJednogArtiklaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent CD_AzuriranjeJednogArtiklaCompleted(Me, New LineWin.CloudRMServisi.CD_AzuriranjeJednogArtiklaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state, so handlers see Nothing in UserState and cannot use
        ''' it to tell overlapping calls apart.
        ''' </summary>
        Public Sub CD_AzuriranjeJednogArtiklaAsync(ByVal FirmaID As String, ByVal iId As Integer, ByVal Sifra As String, ByVal Naziv As String, ByVal NCNeto As Decimal, ByVal PopustPos As Decimal, ByVal Marza As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal status As Short)
            Me.CD_AzuriranjeJednogArtiklaAsync(FirmaID, iId, Sifra, Naziv, NCNeto, PopustPos, Marza, VPC, MPC, status, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point: it returns at once and reports the string reply or the error
        ''' only through CD_AzuriranjeJednogArtiklaCompleted. The three delegates are created on the
        ''' first call and kept in fields for reuse on later calls.
        ''' </summary>
        Public Sub CD_AzuriranjeJednogArtiklaAsync(ByVal FirmaID As String, ByVal iId As Integer, ByVal Sifra As String, ByVal Naziv As String, ByVal NCNeto As Decimal, ByVal PopustPos As Decimal, ByVal Marza As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal status As Short, ByVal userState As Object)
            If (Me.onBeginCD_AzuriranjeJednogArtiklaDelegate Is Nothing) Then
                Me.onBeginCD_AzuriranjeJednogArtiklaDelegate = AddressOf Me.OnBeginCD_AzuriranjeJednogArtikla
            End If
            If (Me.onEndCD_AzuriranjeJednogArtiklaDelegate Is Nothing) Then
                Me.onEndCD_AzuriranjeJednogArtiklaDelegate = AddressOf Me.OnEndCD_AzuriranjeJednogArtikla
            End If
            If (Me.onCD_AzuriranjeJednogArtiklaCompletedDelegate Is Nothing) Then
                Me.onCD_AzuriranjeJednogArtiklaCompletedDelegate = AddressOf Me.OnCD_AzuriranjeJednogArtiklaCompleted
            End If
            ' The order of this array fixes the slot indices that
            ' OnBeginCD_AzuriranjeJednogArtikla reads. InvokeAsync captures the synchronization
            ' context current at this call, so in a Windows Forms app the Completed event is
            ' raised on the calling UI thread.
            MyBase.InvokeAsync(Me.onBeginCD_AzuriranjeJednogArtiklaDelegate, New Object() {FirmaID, iId, Sifra, Naziv, NCNeto, PopustPos, Marza, VPC, MPC, status}, Me.onEndCD_AzuriranjeJednogArtiklaDelegate, Me.onCD_AzuriranjeJednogArtiklaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits on the channel until the service returns its string reply. The
        ''' whole DataSet is serialized into the request message, so its row count drives message
        ''' size and call time.
        ''' </summary>
        Public Function CD_Import(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Dobavljac As String) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.CD_Import
            Return MyBase.Channel.CD_Import(FirmaID, DS, Dobavljac)
        End Function
        
        ''' <summary>
        ''' Starts CD_Import without blocking. Each call must be paired with EndCD_Import on the
        ''' returned IAsyncResult to collect the reply or the fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCD_Import(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Dobavljac As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginCD_Import
            Return MyBase.Channel.BeginCD_Import(FirmaID, DS, Dobavljac, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginCD_Import call; errors from the service or the channel are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCD_Import(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndCD_Import
            Return MyBase.Channel.EndCD_Import(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, DS and Dobavljac from slots 0, 1 and 2 of the array built by
        ''' CD_ImportAsync. A DS of Nothing passes the cast and is forwarded as Nothing.
        ''' </summary>
        Private Function OnBeginCD_Import(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim Dobavljac As String = CType(inValues(2),String)
            Return Me.BeginCD_Import(FirmaID, DS, Dobavljac, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the one string reply into slot 0, the same shape every string-only operation here
        ''' uses.
        ''' </summary>
        Private Function OnEndCD_Import(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndCD_Import(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises CD_ImportCompleted only when a handler is attached. The cast of state relies on
        ''' InvokeAsync passing its own InvokeAsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnCD_ImportCompleted(ByVal state As Object)
            If (Not (Me.CD_ImportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent CD_ImportCompleted(Me, New LineWin.CloudRMServisi.CD_ImportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the import with no user state, so UserState is Nothing in the handler.
        ''' </summary>
        Public Sub CD_ImportAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Dobavljac As String)
            Me.CD_ImportAsync(FirmaID, DS, Dobavljac, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the reply and any exception arrive only through CD_ImportCompleted. The
        ''' delegates are cached on the first call.
        ''' </summary>
        Public Sub CD_ImportAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Dobavljac As String, ByVal userState As Object)
            If (Me.onBeginCD_ImportDelegate Is Nothing) Then
                Me.onBeginCD_ImportDelegate = AddressOf Me.OnBeginCD_Import
            End If
            If (Me.onEndCD_ImportDelegate Is Nothing) Then
                Me.onEndCD_ImportDelegate = AddressOf Me.OnEndCD_Import
            End If
            If (Me.onCD_ImportCompletedDelegate Is Nothing) Then
                Me.onCD_ImportCompletedDelegate = AddressOf Me.OnCD_ImportCompleted
            End If
            ' The DataSet object goes into slot 1 of the array and must stay there for
            ' OnBeginCD_Import to find it.
            MyBase.InvokeAsync(Me.onBeginCD_ImportDelegate, New Object() {FirmaID, DS, Dobavljac}, Me.onEndCD_ImportDelegate, Me.onCD_ImportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with FirmaID, ZagID and locGZ; the service's string reply is returned
        ''' unchanged, without checks here.
        ''' </summary>
        Public Function OsvjeziNCnaFakturi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal locGZ As Short) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.OsvjeziNCnaFakturi
            Return MyBase.Channel.OsvjeziNCnaFakturi(FirmaID, ZagID, locGZ)
        End Function
        
        ''' <summary>
        ''' Begin half for OsvjeziNCnaFakturi; it forwards to the channel, and EndOsvjeziNCnaFakturi
        ''' must be called with the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOsvjeziNCnaFakturi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal locGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginOsvjeziNCnaFakturi
            Return MyBase.Channel.BeginOsvjeziNCnaFakturi(FirmaID, ZagID, locGZ, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and rethrows any fault the service or channel reported.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOsvjeziNCnaFakturi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndOsvjeziNCnaFakturi
            Return MyBase.Channel.EndOsvjeziNCnaFakturi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks slots 0 to 2 in the order OsvjeziNCnaFakturiAsync wrote them. ZagID must convert
        ''' to Integer and locGZ must convert to Short.
        ''' </summary>
        Private Function OnBeginOsvjeziNCnaFakturi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim locGZ As Short = CType(inValues(2),Short)
            Return Me.BeginOsvjeziNCnaFakturi(FirmaID, ZagID, locGZ, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string reply as slot 0 of e.Results.
        ''' </summary>
        Private Function OnEndOsvjeziNCnaFakturi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndOsvjeziNCnaFakturi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds OsvjeziNCnaFakturiCompletedEventArgs from the base args only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnOsvjeziNCnaFakturiCompleted(ByVal state As Object)
            If (Not (Me.OsvjeziNCnaFakturiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent OsvjeziNCnaFakturiCompleted(Me, New LineWin.CloudRMServisi.OsvjeziNCnaFakturiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no user state.
        ''' </summary>
        Public Sub OsvjeziNCnaFakturiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal locGZ As Short)
            Me.OsvjeziNCnaFakturiAsync(FirmaID, ZagID, locGZ, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegates on first use and queues the call; the result comes back only
        ''' through the OsvjeziNCnaFakturiCompleted event.
        ''' </summary>
        Public Sub OsvjeziNCnaFakturiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal locGZ As Short, ByVal userState As Object)
            If (Me.onBeginOsvjeziNCnaFakturiDelegate Is Nothing) Then
                Me.onBeginOsvjeziNCnaFakturiDelegate = AddressOf Me.OnBeginOsvjeziNCnaFakturi
            End If
            If (Me.onEndOsvjeziNCnaFakturiDelegate Is Nothing) Then
                Me.onEndOsvjeziNCnaFakturiDelegate = AddressOf Me.OnEndOsvjeziNCnaFakturi
            End If
            If (Me.onOsvjeziNCnaFakturiCompletedDelegate Is Nothing) Then
                Me.onOsvjeziNCnaFakturiCompletedDelegate = AddressOf Me.OnOsvjeziNCnaFakturiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginOsvjeziNCnaFakturiDelegate, New Object() {FirmaID, ZagID, locGZ}, Me.onEndOsvjeziNCnaFakturiDelegate, Me.onOsvjeziNCnaFakturiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. NaSklad and novaVD are both Short, so passing them in swapped order
        ''' compiles without any warning.
        ''' </summary>
        Public Function PrenesiFakturuNaNovoSkladiste(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NaSklad As Short, ByVal novaVD As Short) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.PrenesiFakturuNaNovoSkladiste
            Return MyBase.Channel.PrenesiFakturuNaNovoSkladiste(FirmaID, ZagID, NaSklad, novaVD)
        End Function
        
        ''' <summary>
        ''' Begin half for PrenesiFakturuNaNovoSkladiste; pair it with
        ''' EndPrenesiFakturuNaNovoSkladiste.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrenesiFakturuNaNovoSkladiste(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NaSklad As Short, ByVal novaVD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPrenesiFakturuNaNovoSkladiste
            Return MyBase.Channel.BeginPrenesiFakturuNaNovoSkladiste(FirmaID, ZagID, NaSklad, novaVD, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrenesiFakturuNaNovoSkladiste(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPrenesiFakturuNaNovoSkladiste
            Return MyBase.Channel.EndPrenesiFakturuNaNovoSkladiste(result)
        End Function
        
        ''' <summary>
        ''' Slot 2 is NaSklad and slot 3 is novaVD. Both have the same type, so swapping them here
        ''' or in the array would go unnoticed at run time.
        ''' </summary>
        Private Function OnBeginPrenesiFakturuNaNovoSkladiste(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim NaSklad As Short = CType(inValues(2),Short)
            Dim novaVD As Short = CType(inValues(3),Short)
            Return Me.BeginPrenesiFakturuNaNovoSkladiste(FirmaID, ZagID, NaSklad, novaVD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the string reply into a one-element array for the completion step.
        ''' </summary>
        Private Function OnEndPrenesiFakturuNaNovoSkladiste(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPrenesiFakturuNaNovoSkladiste(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrenesiFakturuNaNovoSkladisteCompleted if subscribed, passing on Error and
        ''' Cancelled from the base args.
        ''' </summary>
        Private Sub OnPrenesiFakturuNaNovoSkladisteCompleted(ByVal state As Object)
            If (Not (Me.PrenesiFakturuNaNovoSkladisteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrenesiFakturuNaNovoSkladisteCompleted(Me, New LineWin.CloudRMServisi.PrenesiFakturuNaNovoSkladisteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no user state.
        ''' </summary>
        Public Sub PrenesiFakturuNaNovoSkladisteAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NaSklad As Short, ByVal novaVD As Short)
            Me.PrenesiFakturuNaNovoSkladisteAsync(FirmaID, ZagID, NaSklad, novaVD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates, then hands the four values to InvokeAsync in the order
        ''' OnBeginPrenesiFakturuNaNovoSkladiste reads them.
        ''' </summary>
        Public Sub PrenesiFakturuNaNovoSkladisteAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NaSklad As Short, ByVal novaVD As Short, ByVal userState As Object)
            If (Me.onBeginPrenesiFakturuNaNovoSkladisteDelegate Is Nothing) Then
                Me.onBeginPrenesiFakturuNaNovoSkladisteDelegate = AddressOf Me.OnBeginPrenesiFakturuNaNovoSkladiste
            End If
            If (Me.onEndPrenesiFakturuNaNovoSkladisteDelegate Is Nothing) Then
                Me.onEndPrenesiFakturuNaNovoSkladisteDelegate = AddressOf Me.OnEndPrenesiFakturuNaNovoSkladiste
            End If
            If (Me.onPrenesiFakturuNaNovoSkladisteCompletedDelegate Is Nothing) Then
                Me.onPrenesiFakturuNaNovoSkladisteCompletedDelegate = AddressOf Me.OnPrenesiFakturuNaNovoSkladisteCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPrenesiFakturuNaNovoSkladisteDelegate, New Object() {FirmaID, ZagID, NaSklad, novaVD}, Me.onEndPrenesiFakturuNaNovoSkladisteDelegate, Me.onPrenesiFakturuNaNovoSkladisteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. FirmaID, xNizID and NoviPartner are all String, so the compiler cannot
        ''' catch them being passed in the wrong order. PromjeniPrimaoca is forwarded unchanged.
        ''' </summary>
        Public Function PromjenaPartneraNaDokumentu(ByVal FirmaID As String, ByVal xNizID As String, ByVal NoviPartner As String, ByVal PromjeniPrimaoca As Boolean) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.PromjenaPartneraNaDokumentu
            Return MyBase.Channel.PromjenaPartneraNaDokumentu(FirmaID, xNizID, NoviPartner, PromjeniPrimaoca)
        End Function
        
        ''' <summary>
        ''' Begin half for PromjenaPartneraNaDokumentu; pair it with EndPromjenaPartneraNaDokumentu.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPromjenaPartneraNaDokumentu(ByVal FirmaID As String, ByVal xNizID As String, ByVal NoviPartner As String, ByVal PromjeniPrimaoca As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPromjenaPartneraNaDokumentu
            Return MyBase.Channel.BeginPromjenaPartneraNaDokumentu(FirmaID, xNizID, NoviPartner, PromjeniPrimaoca, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPromjenaPartneraNaDokumentu(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPromjenaPartneraNaDokumentu
            Return MyBase.Channel.EndPromjenaPartneraNaDokumentu(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the four slots in the order PromjenaPartneraNaDokumentuAsync wrote them.
        ''' </summary>
        Private Function OnBeginPromjenaPartneraNaDokumentu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNizID As String = CType(inValues(1),String)
            Dim NoviPartner As String = CType(inValues(2),String)
            ' CType from Object converts at run time, so slot 3 must hold a value that converts to
            ' Boolean.
            Dim PromjeniPrimaoca As Boolean = CType(inValues(3),Boolean)
            Return Me.BeginPromjenaPartneraNaDokumentu(FirmaID, xNizID, NoviPartner, PromjeniPrimaoca, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the string reply into slot 0.
        ''' </summary>
        Private Function OnEndPromjenaPartneraNaDokumentu(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPromjenaPartneraNaDokumentu(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PromjenaPartneraNaDokumentuCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnPromjenaPartneraNaDokumentuCompleted(ByVal state As Object)
            If (Not (Me.PromjenaPartneraNaDokumentuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PromjenaPartneraNaDokumentuCompleted(Me, New LineWin.CloudRMServisi.PromjenaPartneraNaDokumentuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no user state.
        ''' </summary>
        Public Sub PromjenaPartneraNaDokumentuAsync(ByVal FirmaID As String, ByVal xNizID As String, ByVal NoviPartner As String, ByVal PromjeniPrimaoca As Boolean)
            Me.PromjenaPartneraNaDokumentuAsync(FirmaID, xNizID, NoviPartner, PromjeniPrimaoca, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use and queues the call.
        ''' </summary>
        Public Sub PromjenaPartneraNaDokumentuAsync(ByVal FirmaID As String, ByVal xNizID As String, ByVal NoviPartner As String, ByVal PromjeniPrimaoca As Boolean, ByVal userState As Object)
            If (Me.onBeginPromjenaPartneraNaDokumentuDelegate Is Nothing) Then
                Me.onBeginPromjenaPartneraNaDokumentuDelegate = AddressOf Me.OnBeginPromjenaPartneraNaDokumentu
            End If
            If (Me.onEndPromjenaPartneraNaDokumentuDelegate Is Nothing) Then
                Me.onEndPromjenaPartneraNaDokumentuDelegate = AddressOf Me.OnEndPromjenaPartneraNaDokumentu
            End If
            If (Me.onPromjenaPartneraNaDokumentuCompletedDelegate Is Nothing) Then
                Me.onPromjenaPartneraNaDokumentuCompletedDelegate = AddressOf Me.OnPromjenaPartneraNaDokumentuCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPromjenaPartneraNaDokumentuDelegate, New Object() {FirmaID, xNizID, NoviPartner, PromjeniPrimaoca}, Me.onEndPromjenaPartneraNaDokumentuDelegate, Me.onPromjenaPartneraNaDokumentuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: the whole ServisiRequestID goes to the channel and the whole
        ''' ServisiResponseDT comes back. The overload below is the parameter-style wrapper built on
        ''' it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadZavisniTrosak(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.LoadZavisniTrosak
            Return MyBase.Channel.LoadZavisniTrosak(request)
        End Function
        
        ''' <summary>
        ''' Builds a ServisiRequestID from FirmaID and ID and calls the request-object form through
        ''' the interface. It then splits the reply: sOdgovor goes into the ByRef argument and XDT
        ''' is the return value.
        ''' </summary>
        Public Function LoadZavisniTrosak(ByVal FirmaID As String, ByVal ID As Integer, ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' The cast to ICloudRMServisi routes the call through the interface implementation
            ' above, which forwards to the channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).LoadZavisniTrosak(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin half taking the ready-made request object; either EndLoadZavisniTrosak overload
        ''' can complete it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadZavisniTrosak(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginLoadZavisniTrosak
            Return MyBase.Channel.BeginLoadZavisniTrosak(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same ServisiRequestID as the blocking wrapper, then starts the call through
        ''' the interface. The returned IAsyncResult goes to EndLoadZavisniTrosak.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadZavisniTrosak(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginLoadZavisniTrosak(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw ServisiResponseDT; faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadZavisniTrosak(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndLoadZavisniTrosak
            Return MyBase.Channel.EndLoadZavisniTrosak(result)
        End Function
        
        ''' <summary>
        ''' Completes the call and splits the response. sOdgovor is assigned only after End
        ''' succeeds, so if End throws, the caller's variable keeps its earlier value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadZavisniTrosak(ByVal result As System.IAsyncResult, ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndLoadZavisniTrosak(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from slot 0 and ID from slot 1, then calls the parameter-style Begin,
        ''' which builds the request object.
        ''' </summary>
        Private Function OnBeginLoadZavisniTrosak(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginLoadZavisniTrosak(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unlike the string-only operations, this returns two values: sOdgovor in slot 0 and the
        ''' DataTable in slot 1. LoadZavisniTrosakCompletedEventArgs receives this array as
        ''' e.Results, so the order is part of the contract with that class.
        ''' </summary>
        Private Function OnEndLoadZavisniTrosak(ByVal result As System.IAsyncResult) As Object()
            ' The local is initialized before being passed ByRef; EndLoadZavisniTrosak overwrites
            ' it when the call succeeds.
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndLoadZavisniTrosak(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises LoadZavisniTrosakCompleted only when a handler is attached; the two-slot Results
        ''' array is passed through as is.
        ''' </summary>
        Private Sub OnLoadZavisniTrosakCompleted(ByVal state As Object)
            If (Not (Me.LoadZavisniTrosakCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadZavisniTrosakCompleted(Me, New LineWin.CloudRMServisi.LoadZavisniTrosakCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no user state.
        ''' </summary>
        Public Sub LoadZavisniTrosakAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.LoadZavisniTrosakAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use.
        ''' </summary>
        Public Sub LoadZavisniTrosakAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginLoadZavisniTrosakDelegate Is Nothing) Then
                Me.onBeginLoadZavisniTrosakDelegate = AddressOf Me.OnBeginLoadZavisniTrosak
            End If
            If (Me.onEndLoadZavisniTrosakDelegate Is Nothing) Then
                Me.onEndLoadZavisniTrosakDelegate = AddressOf Me.OnEndLoadZavisniTrosak
            End If
            If (Me.onLoadZavisniTrosakCompletedDelegate Is Nothing) Then
                Me.onLoadZavisniTrosakCompletedDelegate = AddressOf Me.OnLoadZavisniTrosakCompleted
            End If
            ' FirmaID and ID go in slots 0 and 1, matching OnBeginLoadZavisniTrosak.
            MyBase.InvokeAsync(Me.onBeginLoadZavisniTrosakDelegate, New Object() {FirmaID, ID}, Me.onEndLoadZavisniTrosakDelegate, Me.onLoadZavisniTrosakCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form for PopulateGridOstaliZag; the wrappers below build the
        ''' RobnoPopulateRequest and split the ServisiResponseDT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridOstaliZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridOstaliZag
            Return MyBase.Channel.PopulateGridOstaliZag(request)
        End Function
        
        ''' <summary>
        ''' Copies the seven values into their same-named request fields, calls through the
        ''' interface, then returns XDT and sets sOdgovor. Godina, Mjesec, VD and Vrsta are all
        ''' Short, and FirmaID, Konto and Juzer are all String, so swapped arguments still compile.
        ''' </summary>
        Public Function PopulateGridOstaliZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.RobnoPopulateRequest = New LineWin.CloudRMServisi.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' The cast selects the interface implementation that takes the request object and
            ' forwards it to the channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PopulateGridOstaliZag(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin half taking the request object; pair it with either EndPopulateGridOstaliZag
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridOstaliZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridOstaliZag
            Return MyBase.Channel.BeginPopulateGridOstaliZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request with the same field mapping as the blocking wrapper and starts the
        ''' call without waiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridOstaliZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.RobnoPopulateRequest = New LineWin.CloudRMServisi.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPopulateGridOstaliZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw response; a service or channel fault is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridOstaliZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridOstaliZag
            Return MyBase.Channel.EndPopulateGridOstaliZag(result)
        End Function
        
        ''' <summary>
        ''' Splits the response after End succeeds; if End throws, sOdgovor is left unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridOstaliZag(ByVal result As System.IAsyncResult, ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPopulateGridOstaliZag(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Slots 0 to 6 hold FirmaID, Godina, Konto, Mjesec, VD, Vrsta and Juzer, in the order they
        ''' must have been written into the array.
        ''' </summary>
        Private Function OnBeginPopulateGridOstaliZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Return Me.BeginPopulateGridOstaliZag(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns sOdgovor in slot 0 and the DataTable in slot 1; this order is what
        ''' PopulateGridOstaliZagCompletedEventArgs receives as e.Results.
        ''' </summary>
        Private Function OnEndPopulateGridOstaliZag(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridOstaliZag(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGridOstaliZagCompleted only when a handler is attached, copying Results,
        ''' Error, Cancelled and UserState from the base args.
        ''' </summary>
        Private Sub OnPopulateGridOstaliZagCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridOstaliZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridOstaliZagCompleted(Me, New LineWin.CloudRMServisi.PopulateGridOstaliZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
