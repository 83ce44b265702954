' Forwards several operations of the ICloudGK service contract to the WCF channel that ClientBase
' holds, each in up to three forms: a blocking call, a Begin/End pair and an event-based XxxAsync
' method. On the event path, XxxAsync packs its arguments into an object array and hands three
' cached delegates to ClientBase.InvokeAsync. OnBeginXxx then unpacks that array by index and
' starts the Begin call. OnEndXxx finishes it and packs the outputs into a new array, and
' OnXxxCompleted wraps that array in typed event args and raises the matching Completed event. The
' two KnjizenjeServisom operations also accept loose fields, copy them into a KnjizenjeServisom
' request message, and reduce the response to its sMessage text (plus MinStavka for the second
' one). The only state shared across calls is the set of per-operation delegate fields, which are
' filled on first use.
Option Strict On
Option Explicit On


Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Runs on the InvokeAsync path and unpacks the array built in ImportIzvoda_PravilaAsync:
        ''' index 0 must hold the company id string and index 1 the Short, so both methods have to
        ''' change together if the argument list changes.
        ''' </summary>
        Private Function OnBeginImportIzvoda_Pravila(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Tip As Short = CType(inValues(1),Short)
            Return Me.BeginImportIzvoda_Pravila(FirmaID, Tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single-element array returned here becomes e.Results in the completion handler, so
        ''' the DataSet always sits at index 0; if EndImportIzvoda_PravilaZaServis... rather
        ''' EndImportIzvoda_Pravila throws, InvokeAsync reports the exception through e.Error
        ''' instead of propagating it here.
        ''' </summary>
        Private Function OnEndImportIzvoda_Pravila(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndImportIzvoda_Pravila(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Receives the InvokeAsyncCompletedEventArgs that ClientBase built for this call and turns
        ''' it into the operation's own event-args type, carrying the results array, error, cancel
        ''' flag and the caller's userState across unchanged.
        ''' </summary>
        Private Sub OnImportIzvoda_PravilaCompleted(ByVal state As Object)
            ' The hidden ImportIzvoda_PravilaCompletedEvent field is Nothing when no handler is
            ' attached, and in that case the result is discarded without building event args.
            If (Not (Me.ImportIzvoda_PravilaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportIzvoda_PravilaCompleted(Me, New ImportIzvoda_PravilaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so callers cannot use the state
        ''' to tell overlapping calls apart when the completion event fires.
        ''' </summary>
        Public Overloads Sub ImportIzvoda_PravilaAsync(ByVal FirmaID As String, ByVal Tip As Short)
            Me.ImportIzvoda_PravilaAsync(FirmaID, Tip, Nothing)
        End Sub
        
        Public Overloads Sub ImportIzvoda_PravilaAsync(ByVal FirmaID As String, ByVal Tip As Short, ByVal userState As Object)
            ' The three delegates are created on the first call from this client instance and
            ' reused afterwards, so repeated calls do not allocate new delegates.
            If (Me.onBeginImportIzvoda_PravilaDelegate Is Nothing) Then
                Me.onBeginImportIzvoda_PravilaDelegate = AddressOf Me.OnBeginImportIzvoda_Pravila
            End If
            If (Me.onEndImportIzvoda_PravilaDelegate Is Nothing) Then
                Me.onEndImportIzvoda_PravilaDelegate = AddressOf Me.OnEndImportIzvoda_Pravila
            End If
            If (Me.onImportIzvoda_PravilaCompletedDelegate Is Nothing) Then
                Me.onImportIzvoda_PravilaCompletedDelegate = AddressOf Me.OnImportIzvoda_PravilaCompleted
            End If
            ' The argument order in this array ({FirmaID, Tip}) is the contract
            ' OnBeginImportIzvoda_Pravila relies on when it reads indexes 0 and 1; userState
            ' travels separately and comes back as UserState in the event args.
            Me.InvokeAsync(Me.onBeginImportIzvoda_PravilaDelegate, New Object() {FirmaID, Tip}, Me.onEndImportIzvoda_PravilaDelegate, Me.onImportIzvoda_PravilaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns whatever DataSet the channel deserializes from the service
        ''' reply, with no local processing.
        ''' </summary>
        Public Function ImportIzvoda_PravilaZaServis(ByVal FirmaID As String, ByVal Tip As Short) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.ImportIzvoda_PravilaZaServis
            Return MyBase.Channel.ImportIzvoda_PravilaZaServis(FirmaID, Tip)
        End Function
        
        ''' <summary>
        ''' Starts the call on the channel without waiting; the returned IAsyncResult must later be
        ''' passed to EndImportIzvoda_PravilaZaServis to obtain the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportIzvoda_PravilaZaServis(ByVal FirmaID As String, ByVal Tip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginImportIzvoda_PravilaZaServis
            Return MyBase.Channel.BeginImportIzvoda_PravilaZaServis(FirmaID, Tip, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportIzvoda_PravilaZaServis(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndImportIzvoda_PravilaZaServis
            Return MyBase.Channel.EndImportIzvoda_PravilaZaServis(result)
        End Function
        
        ''' <summary>
        ''' Same index contract as the other OnBegin helpers: index 0 is FirmaID and index 1 is Tip,
        ''' exactly as ImportIzvoda_PravilaZaServisAsync builds the array.
        ''' </summary>
        Private Function OnBeginImportIzvoda_PravilaZaServis(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Tip As Short = CType(inValues(1),Short)
            Return Me.BeginImportIzvoda_PravilaZaServis(FirmaID, Tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the DataSet at index 0 of the results array that the
        ''' ImportIzvoda_PravilaZaServisCompleted event args receive.
        ''' </summary>
        Private Function OnEndImportIzvoda_PravilaZaServis(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndImportIzvoda_PravilaZaServis(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ImportIzvoda_PravilaZaServisCompleted only when at least one handler is attached,
        ''' and carries Results, Error, Cancelled and UserState over from ClientBase's args.
        ''' </summary>
        Private Sub OnImportIzvoda_PravilaZaServisCompleted(ByVal state As Object)
            If (Not (Me.ImportIzvoda_PravilaZaServisCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportIzvoda_PravilaZaServisCompleted(Me, New ImportIzvoda_PravilaZaServisCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing, so all calls made through it look alike
        ''' in the completion event.
        ''' </summary>
        Public Overloads Sub ImportIzvoda_PravilaZaServisAsync(ByVal FirmaID As String, ByVal Tip As Short)
            Me.ImportIzvoda_PravilaZaServisAsync(FirmaID, Tip, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the three cached delegates on first use, then lets InvokeAsync drive the Begin,
        ''' End and Completed steps in that order.
        ''' </summary>
        Public Overloads Sub ImportIzvoda_PravilaZaServisAsync(ByVal FirmaID As String, ByVal Tip As Short, ByVal userState As Object)
            If (Me.onBeginImportIzvoda_PravilaZaServisDelegate Is Nothing) Then
                Me.onBeginImportIzvoda_PravilaZaServisDelegate = AddressOf Me.OnBeginImportIzvoda_PravilaZaServis
            End If
            If (Me.onEndImportIzvoda_PravilaZaServisDelegate Is Nothing) Then
                Me.onEndImportIzvoda_PravilaZaServisDelegate = AddressOf Me.OnEndImportIzvoda_PravilaZaServis
            End If
            If (Me.onImportIzvoda_PravilaZaServisCompletedDelegate Is Nothing) Then
                Me.onImportIzvoda_PravilaZaServisCompletedDelegate = AddressOf Me.OnImportIzvoda_PravilaZaServisCompleted
            End If
            ' The array order {FirmaID, Tip} has to match the indexes read in
            ' OnBeginImportIzvoda_PravilaZaServis.
            Me.InvokeAsync(Me.onBeginImportIzvoda_PravilaZaServisDelegate, New Object() {FirmaID, Tip}, Me.onEndImportIzvoda_PravilaZaServisDelegate, Me.onImportIzvoda_PravilaZaServisCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that sends an already built KnjizenjeServisom request as is and
        ''' returns the whole response message; the field-based overload below routes through this
        ''' method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportIzvoda_KnjizenjeServisom(ByVal request As LineWin.CloudGK.KnjizenjeServisom) As LineWin.CloudGK.KnjizenjeServisomResponse Implements LineWin.CloudGK.ICloudGK.ImportIzvoda_KnjizenjeServisom
            Return MyBase.Channel.ImportIzvoda_KnjizenjeServisom(request)
        End Function
        
        ''' <summary>
        ''' Builds a fresh KnjizenjeServisom message from the ten loose values, so callers need not
        ''' construct the request type themselves, and returns only the sMessage text of the reply.
        ''' </summary>
        Public Function ImportIzvoda_KnjizenjeServisom(ByVal FirmaID As String, ByVal VrstaNaloga As String, ByVal KontoRacuna As String, ByVal DatumNaloga As Date, ByVal Broj As String, ByVal uKorist As Decimal, ByVal naTeret As Decimal, ByVal isNoviNalog As Boolean, ByVal isZbirno As Boolean, ByVal ImportDT As System.Data.DataTable) As String
            Dim inValue As LineWin.CloudGK.KnjizenjeServisom = New LineWin.CloudGK.KnjizenjeServisom()
            inValue.FirmaID = FirmaID
            inValue.VrstaNaloga = VrstaNaloga
            inValue.KontoRacuna = KontoRacuna
            inValue.DatumNaloga = DatumNaloga
            inValue.Broj = Broj
            inValue.uKorist = uKorist
            inValue.naTeret = naTeret
            inValue.isNoviNalog = isNoviNalog
            inValue.isZbirno = isZbirno
            inValue.ImportDT = ImportDT
            ' Casting Me to ICloudGK dispatches to the request-taking implementation above rather
            ' than recursing into this overload, and only the response's sMessage is handed back
            ' to the caller.
            Return CType(Me,LineWin.CloudGK.ICloudGK).ImportIzvoda_KnjizenjeServisom(inValue).sMessage
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportIzvoda_KnjizenjeServisom(ByVal request As LineWin.CloudGK.KnjizenjeServisom, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginImportIzvoda_KnjizenjeServisom
            Return MyBase.Channel.BeginImportIzvoda_KnjizenjeServisom(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Field-based start of the asynchronous call; it copies the same ten values into a new
        ''' request message in the same way as the blocking overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportIzvoda_KnjizenjeServisom(ByVal FirmaID As String, ByVal VrstaNaloga As String, ByVal KontoRacuna As String, ByVal DatumNaloga As Date, ByVal Broj As String, ByVal uKorist As Decimal, ByVal naTeret As Decimal, ByVal isNoviNalog As Boolean, ByVal isZbirno As Boolean, ByVal ImportDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudGK.KnjizenjeServisom = New LineWin.CloudGK.KnjizenjeServisom()
            inValue.FirmaID = FirmaID
            inValue.VrstaNaloga = VrstaNaloga
            inValue.KontoRacuna = KontoRacuna
            inValue.DatumNaloga = DatumNaloga
            inValue.Broj = Broj
            inValue.uKorist = uKorist
            inValue.naTeret = naTeret
            inValue.isNoviNalog = isNoviNalog
            inValue.isZbirno = isZbirno
            inValue.ImportDT = ImportDT
            ' Goes through the interface so the call lands on
            ' BeginImportIzvoda_KnjizenjeServisom(request, ...), which hands the message to the
            ' channel.
            Return CType(Me,LineWin.CloudGK.ICloudGK).BeginImportIzvoda_KnjizenjeServisom(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This End method implements the interface under a different name because the
        ''' String-returning EndImportIzvoda_KnjizenjeServisom below has the same parameter list,
        ''' and Visual Basic cannot overload on return type alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloudGK_ICloudGK_EndImportIzvoda_KnjizenjeServisom(ByVal result As System.IAsyncResult) As LineWin.CloudGK.KnjizenjeServisomResponse Implements LineWin.CloudGK.ICloudGK.EndImportIzvoda_KnjizenjeServisom
            Return MyBase.Channel.EndImportIzvoda_KnjizenjeServisom(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the response message to its sMessage text; it reaches the response-returning End
        ''' through the interface cast, since that method's class-level name differs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportIzvoda_KnjizenjeServisom(ByVal result As System.IAsyncResult) As String
            Return CType(Me,LineWin.CloudGK.ICloudGK).EndImportIzvoda_KnjizenjeServisom(result).sMessage
        End Function
        
        ''' <summary>
        ''' Reads ten values by position from the array built in
        ''' ImportIzvoda_KnjizenjeServisomAsync: 0 FirmaID, 1 VrstaNaloga, 2 KontoRacuna, 3
        ''' DatumNaloga, 4 Broj, 5 uKorist, 6 naTeret, 7 isNoviNalog, 8 isZbirno, 9 ImportDT.
        ''' Inserting a field shifts every later index on both sides.
        ''' </summary>
        Private Function OnBeginImportIzvoda_KnjizenjeServisom(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VrstaNaloga As String = CType(inValues(1),String)
            Dim KontoRacuna As String = CType(inValues(2),String)
            Dim DatumNaloga As Date = CType(inValues(3),Date)
            Dim Broj As String = CType(inValues(4),String)
            Dim uKorist As Decimal = CType(inValues(5),Decimal)
            Dim naTeret As Decimal = CType(inValues(6),Decimal)
            Dim isNoviNalog As Boolean = CType(inValues(7),Boolean)
            Dim isZbirno As Boolean = CType(inValues(8),Boolean)
            ' ImportDT is passed on by reference as the same DataTable object; it is not copied
            ' before the message is built.
            Dim ImportDT As System.Data.DataTable = CType(inValues(9),System.Data.DataTable)
            Return Me.BeginImportIzvoda_KnjizenjeServisom(FirmaID, VrstaNaloga, KontoRacuna, DatumNaloga, Broj, uKorist, naTeret, isNoviNalog, isZbirno, ImportDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the String-returning End overload, so the completion event receives only the
        ''' sMessage text, at index 0 of the results array.
        ''' </summary>
        Private Function OnEndImportIzvoda_KnjizenjeServisom(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndImportIzvoda_KnjizenjeServisom(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts ClientBase's completion args into
        ''' ImportIzvoda_KnjizenjeServisomCompletedEventArgs, but only when a handler is attached to
        ''' the event.
        ''' </summary>
        Private Sub OnImportIzvoda_KnjizenjeServisomCompleted(ByVal state As Object)
            If (Not (Me.ImportIzvoda_KnjizenjeServisomCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportIzvoda_KnjizenjeServisomCompleted(Me, New ImportIzvoda_KnjizenjeServisomCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards all ten values together with Nothing as the
        ''' state.
        ''' </summary>
        Public Overloads Sub ImportIzvoda_KnjizenjeServisomAsync(ByVal FirmaID As String, ByVal VrstaNaloga As String, ByVal KontoRacuna As String, ByVal DatumNaloga As Date, ByVal Broj As String, ByVal uKorist As Decimal, ByVal naTeret As Decimal, ByVal isNoviNalog As Boolean, ByVal isZbirno As Boolean, ByVal ImportDT As System.Data.DataTable)
            Me.ImportIzvoda_KnjizenjeServisomAsync(FirmaID, VrstaNaloga, KontoRacuna, DatumNaloga, Broj, uKorist, naTeret, isNoviNalog, isZbirno, ImportDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use and starts the call through InvokeAsync; the
        ''' completion event is raised later, after the End step has run.
        ''' </summary>
        Public Overloads Sub ImportIzvoda_KnjizenjeServisomAsync(ByVal FirmaID As String, ByVal VrstaNaloga As String, ByVal KontoRacuna As String, ByVal DatumNaloga As Date, ByVal Broj As String, ByVal uKorist As Decimal, ByVal naTeret As Decimal, ByVal isNoviNalog As Boolean, ByVal isZbirno As Boolean, ByVal ImportDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginImportIzvoda_KnjizenjeServisomDelegate Is Nothing) Then
                Me.onBeginImportIzvoda_KnjizenjeServisomDelegate = AddressOf Me.OnBeginImportIzvoda_KnjizenjeServisom
            End If
            If (Me.onEndImportIzvoda_KnjizenjeServisomDelegate Is Nothing) Then
                Me.onEndImportIzvoda_KnjizenjeServisomDelegate = AddressOf Me.OnEndImportIzvoda_KnjizenjeServisom
            End If
            If (Me.onImportIzvoda_KnjizenjeServisomCompletedDelegate Is Nothing) Then
                Me.onImportIzvoda_KnjizenjeServisomCompletedDelegate = AddressOf Me.OnImportIzvoda_KnjizenjeServisomCompleted
            End If
            ' The element order here must stay identical to the indexes read in
            ' OnBeginImportIzvoda_KnjizenjeServisom; the values are boxed into the Object array,
            ' and Date, Decimal and Boolean are unboxed again there.
            Me.InvokeAsync(Me.onBeginImportIzvoda_KnjizenjeServisomDelegate, New Object() {FirmaID, VrstaNaloga, KontoRacuna, DatumNaloga, Broj, uKorist, naTeret, isNoviNalog, isZbirno, ImportDT}, Me.onEndImportIzvoda_KnjizenjeServisomDelegate, Me.onImportIzvoda_KnjizenjeServisomCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Second variant of the posting operation; it takes the same request type but returns
        ''' KnjizenjeServisomResponse2, which carries MinStavka in addition to sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportIzvoda_KnjizenjeServisom2(ByVal request As LineWin.CloudGK.KnjizenjeServisom) As LineWin.CloudGK.KnjizenjeServisomResponse2 Implements LineWin.CloudGK.ICloudGK.ImportIzvoda_KnjizenjeServisom2
            Return MyBase.Channel.ImportIzvoda_KnjizenjeServisom2(request)
        End Function
        
        ''' <summary>
        ''' Same request building as ImportIzvoda_KnjizenjeServisom, but the reply yields two
        ''' outputs: the return value is sMessage and MinStavka is written through the ByRef
        ''' parameter.
        ''' </summary>
        Public Function ImportIzvoda_KnjizenjeServisom2(ByVal FirmaID As String, ByVal VrstaNaloga As String, ByVal KontoRacuna As String, ByVal DatumNaloga As Date, ByVal Broj As String, ByVal uKorist As Decimal, ByVal naTeret As Decimal, ByVal isNoviNalog As Boolean, ByVal isZbirno As Boolean, ByVal ImportDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef MinStavka As Integer) As String
            Dim inValue As LineWin.CloudGK.KnjizenjeServisom = New LineWin.CloudGK.KnjizenjeServisom()
            inValue.FirmaID = FirmaID
            inValue.VrstaNaloga = VrstaNaloga
            inValue.KontoRacuna = KontoRacuna
            inValue.DatumNaloga = DatumNaloga
            inValue.Broj = Broj
            inValue.uKorist = uKorist
            inValue.naTeret = naTeret
            inValue.isNoviNalog = isNoviNalog
            inValue.isZbirno = isZbirno
            inValue.ImportDT = ImportDT
            ' The interface cast sends the call to the request-taking
            ' ImportIzvoda_KnjizenjeServisom2, which calls the channel directly.
            Dim retVal As LineWin.CloudGK.KnjizenjeServisomResponse2 = CType(Me,LineWin.CloudGK.ICloudGK).ImportIzvoda_KnjizenjeServisom2(inValue)
            ' MinStavka is assigned only after the service call has returned; if the call throws,
            ' the out parameter keeps whatever value the caller passed in.
            MinStavka = retVal.MinStavka
            Return retVal.sMessage
        End Function
        
        ''' <summary>
        ''' Request-based Begin that implements the contract; the field-based overload below builds
        ''' the message and then delegates to this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportIzvoda_KnjizenjeServisom2(ByVal request As LineWin.CloudGK.KnjizenjeServisom, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginImportIzvoda_KnjizenjeServisom2
            Return MyBase.Channel.BeginImportIzvoda_KnjizenjeServisom2(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Field-based Begin for the second variant; it copies the ten values into a new
        ''' KnjizenjeServisom and starts the call through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportIzvoda_KnjizenjeServisom2(ByVal FirmaID As String, ByVal VrstaNaloga As String, ByVal KontoRacuna As String, ByVal DatumNaloga As Date, ByVal Broj As String, ByVal uKorist As Decimal, ByVal naTeret As Decimal, ByVal isNoviNalog As Boolean, ByVal isZbirno As Boolean, ByVal ImportDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudGK.KnjizenjeServisom = New LineWin.CloudGK.KnjizenjeServisom()
            inValue.FirmaID = FirmaID
            inValue.VrstaNaloga = VrstaNaloga
            inValue.KontoRacuna = KontoRacuna
            inValue.DatumNaloga = DatumNaloga
            inValue.Broj = Broj
            inValue.uKorist = uKorist
            inValue.naTeret = naTeret
            inValue.isNoviNalog = isNoviNalog
            inValue.isZbirno = isZbirno
            inValue.ImportDT = ImportDT
            Return CType(Me,LineWin.CloudGK.ICloudGK).BeginImportIzvoda_KnjizenjeServisom2(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Response-returning End that implements the contract; it can share its name with the
        ''' overload below because the two parameter lists differ by the ByRef MinStavka argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportIzvoda_KnjizenjeServisom2(ByVal result As System.IAsyncResult) As LineWin.CloudGK.KnjizenjeServisomResponse2 Implements LineWin.CloudGK.ICloudGK.EndImportIzvoda_KnjizenjeServisom2
            Return MyBase.Channel.EndImportIzvoda_KnjizenjeServisom2(result)
        End Function
        
        ''' <summary>
        ''' Splits the response into two outputs: MinStavka goes to the ByRef parameter and sMessage
        ''' is returned. The event path uses this overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportIzvoda_KnjizenjeServisom2(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef MinStavka As Integer) As String
            Dim retVal As LineWin.CloudGK.KnjizenjeServisomResponse2 = CType(Me,LineWin.CloudGK.ICloudGK).EndImportIzvoda_KnjizenjeServisom2(result)
            MinStavka = retVal.MinStavka
            Return retVal.sMessage
        End Function
        
        ''' <summary>
        ''' Index layout matches ImportIzvoda_KnjizenjeServisom2Async exactly (0 FirmaID through 9
        ''' ImportDT), the same layout as the first KnjizenjeServisom variant.
        ''' </summary>
        Private Function OnBeginImportIzvoda_KnjizenjeServisom2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VrstaNaloga As String = CType(inValues(1),String)
            Dim KontoRacuna As String = CType(inValues(2),String)
            Dim DatumNaloga As Date = CType(inValues(3),Date)
            Dim Broj As String = CType(inValues(4),String)
            Dim uKorist As Decimal = CType(inValues(5),Decimal)
            Dim naTeret As Decimal = CType(inValues(6),Decimal)
            Dim isNoviNalog As Boolean = CType(inValues(7),Boolean)
            Dim isZbirno As Boolean = CType(inValues(8),Boolean)
            Dim ImportDT As System.Data.DataTable = CType(inValues(9),System.Data.DataTable)
            Return Me.BeginImportIzvoda_KnjizenjeServisom2(FirmaID, VrstaNaloga, KontoRacuna, DatumNaloga, Broj, uKorist, naTeret, isNoviNalog, isZbirno, ImportDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the two outputs so that the completion args receive MinStavka at index 0 and the
        ''' message string at index 1; this reverses the order of the synchronous signature, where
        ''' the message is the return value.
        ''' </summary>
        Private Function OnEndImportIzvoda_KnjizenjeServisom2(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives the default for Integer, which is 0, so the
            ' variable is definitely assigned before being passed ByRef; the End call then
            ' overwrites it with the service value.
            Dim MinStavka As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndImportIzvoda_KnjizenjeServisom2(result, MinStavka)
            Return New Object() {MinStavka, retVal}
        End Function
        
        ''' <summary>
        ''' Raises ImportIzvoda_KnjizenjeServisom2Completed with the two-element results array when
        ''' a handler is attached.
        ''' </summary>
        Private Sub OnImportIzvoda_KnjizenjeServisom2Completed(ByVal state As Object)
            If (Not (Me.ImportIzvoda_KnjizenjeServisom2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportIzvoda_KnjizenjeServisom2Completed(Me, New ImportIzvoda_KnjizenjeServisom2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; Nothing is forwarded as the state object.
        ''' </summary>
        Public Overloads Sub ImportIzvoda_KnjizenjeServisom2Async(ByVal FirmaID As String, ByVal VrstaNaloga As String, ByVal KontoRacuna As String, ByVal DatumNaloga As Date, ByVal Broj As String, ByVal uKorist As Decimal, ByVal naTeret As Decimal, ByVal isNoviNalog As Boolean, ByVal isZbirno As Boolean, ByVal ImportDT As System.Data.DataTable)
            Me.ImportIzvoda_KnjizenjeServisom2Async(FirmaID, VrstaNaloga, KontoRacuna, DatumNaloga, Broj, uKorist, naTeret, isNoviNalog, isZbirno, ImportDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the Begin, End and Completed delegates for the second variant, then starts
        ''' the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub ImportIzvoda_KnjizenjeServisom2Async(ByVal FirmaID As String, ByVal VrstaNaloga As String, ByVal KontoRacuna As String, ByVal DatumNaloga As Date, ByVal Broj As String, ByVal uKorist As Decimal, ByVal naTeret As Decimal, ByVal isNoviNalog As Boolean, ByVal isZbirno As Boolean, ByVal ImportDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginImportIzvoda_KnjizenjeServisom2Delegate Is Nothing) Then
                Me.onBeginImportIzvoda_KnjizenjeServisom2Delegate = AddressOf Me.OnBeginImportIzvoda_KnjizenjeServisom2
            End If
            If (Me.onEndImportIzvoda_KnjizenjeServisom2Delegate Is Nothing) Then
                Me.onEndImportIzvoda_KnjizenjeServisom2Delegate = AddressOf Me.OnEndImportIzvoda_KnjizenjeServisom2
            End If
            If (Me.onImportIzvoda_KnjizenjeServisom2CompletedDelegate Is Nothing) Then
                Me.onImportIzvoda_KnjizenjeServisom2CompletedDelegate = AddressOf Me.OnImportIzvoda_KnjizenjeServisom2Completed
            End If
            Me.InvokeAsync(Me.onBeginImportIzvoda_KnjizenjeServisom2Delegate, New Object() {FirmaID, VrstaNaloga, KontoRacuna, DatumNaloga, Broj, uKorist, naTeret, isNoviNalog, isZbirno, ImportDT}, Me.onEndImportIzvoda_KnjizenjeServisom2Delegate, Me.onImportIzvoda_KnjizenjeServisom2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking save call; the channel returns an Integer, and sMessage is passed ByRef so a
        ''' text set by the reply replaces the caller's variable.
        ''' </summary>
        Public Function PravilaIzvoda_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal IsNew As Boolean, ByRef sMessage As String) As Integer Implements LineWin.CloudGK.ICloudGK.PravilaIzvoda_Snimi
            Return MyBase.Channel.PravilaIzvoda_Snimi(FirmaID, xDS, IsNew, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the save without waiting; sMessage is part of the request here, and the reply
        ''' value is read back through EndPravilaIzvoda_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPravilaIzvoda_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal IsNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPravilaIzvoda_Snimi
            Return MyBase.Channel.BeginPravilaIzvoda_Snimi(FirmaID, xDS, IsNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes first and the IAsyncResult second, following the interface's parameter
        ''' order; the Integer result is returned and the message is written ByRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPravilaIzvoda_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudGK.ICloudGK.EndPravilaIzvoda_Snimi
            Return MyBase.Channel.EndPravilaIzvoda_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the four values in the order PravilaIzvoda_SnimiAsync stores them: 0 FirmaID, 1
        ''' xDS, 2 IsNew, 3 sMessage.
        ''' </summary>
        Private Function OnBeginPravilaIzvoda_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim IsNew As Boolean = CType(inValues(2),Boolean)
            ' sMessage is a local copy here, so anything written to it by the ByRef Begin call
            ' stays local; the caller sees the reply message only through the completion event's
            ' results.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPravilaIzvoda_Snimi(FirmaID, xDS, IsNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects both outputs of the save into the array the completion event receives: the
        ''' message at index 0 and the Integer result at index 1.
        ''' </summary>
        Private Function OnEndPravilaIzvoda_Snimi(ByVal result As System.IAsyncResult) As Object()
            ' Starts the ByRef target at the default for String, which is Nothing, so the value in
            ' the results array is whatever EndPravilaIzvoda_Snimi wrote.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndPravilaIzvoda_Snimi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PravilaIzvoda_SnimiCompleted with ClientBase's results, error, cancel flag and
        ''' userState, but only when a handler is attached.
        ''' </summary>
        Private Sub OnPravilaIzvoda_SnimiCompleted(ByVal state As Object)
            If (Not (Me.PravilaIzvoda_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PravilaIzvoda_SnimiCompleted(Me, New PravilaIzvoda_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; sMessage is taken ByVal here, so the caller's variable is
        ''' never updated on the event path.
        ''' </summary>
        Public Overloads Sub PravilaIzvoda_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal IsNew As Boolean, ByVal sMessage As String)
            Me.PravilaIzvoda_SnimiAsync(FirmaID, xDS, IsNew, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three save delegates on first use, then starts the call with the four
        ''' arguments in the order OnBeginPravilaIzvoda_Snimi reads them.
        ''' </summary>
        Public Overloads Sub PravilaIzvoda_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal IsNew As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPravilaIzvoda_SnimiDelegate Is Nothing) Then
                Me.onBeginPravilaIzvoda_SnimiDelegate = AddressOf Me.OnBeginPravilaIzvoda_Snimi
            End If
            If (Me.onEndPravilaIzvoda_SnimiDelegate Is Nothing) Then
                Me.onEndPravilaIzvoda_SnimiDelegate = AddressOf Me.OnEndPravilaIzvoda_Snimi
            End If
            If (Me.onPravilaIzvoda_SnimiCompletedDelegate Is Nothing) Then
                Me.onPravilaIzvoda_SnimiCompletedDelegate = AddressOf Me.OnPravilaIzvoda_SnimiCompleted
            End If
            Me.InvokeAsync(Me.onBeginPravilaIzvoda_SnimiDelegate, New Object() {FirmaID, xDS, IsNew, sMessage}, Me.onEndPravilaIzvoda_SnimiDelegate, Me.onPravilaIzvoda_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete of the entry identified by iID for the given company, returning the
        ''' Boolean the service sends back.
        ''' </summary>
        Public Function PravilaIzvoda_Brisi(ByVal FirmaID As String, ByVal iID As Integer) As Boolean Implements LineWin.CloudGK.ICloudGK.PravilaIzvoda_Brisi
            Return MyBase.Channel.PravilaIzvoda_Brisi(FirmaID, iID)
        End Function
        
        ''' <summary>
        ''' Begin half of the delete; it must be paired with EndPravilaIzvoda_Brisi on the same
        ''' IAsyncResult to read the Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPravilaIzvoda_Brisi(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPravilaIzvoda_Brisi
            Return MyBase.Channel.BeginPravilaIzvoda_Brisi(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the delete and returns its Boolean; on the event path it is called from
        ''' OnEndPravilaIzvoda_Brisi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPravilaIzvoda_Brisi(ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndPravilaIzvoda_Brisi
            Return MyBase.Channel.EndPravilaIzvoda_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and iID from index 1, matching the array built in
        ''' PravilaIzvoda_BrisiAsync.
        ''' </summary>
        Private Function OnBeginPravilaIzvoda_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPravilaIzvoda_Brisi(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean into index 0 of the results array that the
        ''' PravilaIzvoda_BrisiCompleted event args receive.
        ''' </summary>
        Private Function OnEndPravilaIzvoda_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndPravilaIzvoda_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PravilaIzvoda_BrisiCompleted only when a handler is attached, passing
        ''' ClientBase's completion data through unchanged.
        ''' </summary>
        Private Sub OnPravilaIzvoda_BrisiCompleted(ByVal state As Object)
            If (Not (Me.PravilaIzvoda_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PravilaIzvoda_BrisiCompleted(Me, New PravilaIzvoda_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; Nothing is passed as the state.
        ''' </summary>
        Public Overloads Sub PravilaIzvoda_BrisiAsync(ByVal FirmaID As String, ByVal iID As Integer)
            Me.PravilaIzvoda_BrisiAsync(FirmaID, iID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the three delete delegates and starts the call; results arrive through
        ''' the PravilaIzvoda_BrisiCompleted event.
        ''' </summary>
        Public Overloads Sub PravilaIzvoda_BrisiAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal userState As Object)
            If (Me.onBeginPravilaIzvoda_BrisiDelegate Is Nothing) Then
                Me.onBeginPravilaIzvoda_BrisiDelegate = AddressOf Me.OnBeginPravilaIzvoda_Brisi
            End If
            If (Me.onEndPravilaIzvoda_BrisiDelegate Is Nothing) Then
                Me.onEndPravilaIzvoda_BrisiDelegate = AddressOf Me.OnEndPravilaIzvoda_Brisi
            End If
            If (Me.onPravilaIzvoda_BrisiCompletedDelegate Is Nothing) Then
                Me.onPravilaIzvoda_BrisiCompletedDelegate = AddressOf Me.OnPravilaIzvoda_BrisiCompleted
            End If
            Me.InvokeAsync(Me.onBeginPravilaIzvoda_BrisiDelegate, New Object() {FirmaID, iID}, Me.onEndPravilaIzvoda_BrisiDelegate, Me.onPravilaIzvoda_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that passes the date range, the two Short selectors and the ByRef sMessage
        ''' straight to the channel, so the caller gets the DataSet as the return value and any
        ''' reply message in sMessage.
        ''' </summary>
        Public Function StalnaRekapitulacija(ByVal FrimaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal isDatNalog As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.StalnaRekapitulacija
            Return MyBase.Channel.StalnaRekapitulacija(FrimaID, OdDat, DoDat, Vrsta, isDatNalog, sMessage)
        End Function
        
    End Class
    
End Namespace
