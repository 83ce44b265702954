' Exposes remote operations of the ICloudRMServisi2 contract through the channel owned by
' System.ServiceModel.ClientBase, most of them in three styles: a blocking call, a Begin/End pair,
' and an event-based XxxAsync method. In the event style, XxxAsync packs its arguments into an
' Object array and hands it to ClientBase.InvokeAsync. InvokeAsync calls OnBeginXxx, which unpacks
' the values by position and calls BeginXxx; then OnEndXxx, which calls EndXxx and boxes the
' outputs; then OnXxxCompleted, which raises XxxCompleted. The delegates for these steps live in
' instance fields created on first use. The ServisiRequest4 operation also has flat-parameter
' overloads that build the request and unpack ResponseDT.
Namespace CloudRMServisi2
    
    Partial Public Class CloudRMServisi2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2)
        Implements LineWin.CloudRMServisi2.ICloudRMServisi2
        
        ''' <summary>
        ''' Starts the call without blocking; the returned IAsyncResult must later go to
        ''' EndKonsolidacijaPomocneEvidencije to obtain the DataSet. EditorBrowsableState.Advanced
        ''' only hides the member from default IntelliSense lists; it stays callable, and
        ''' OnBeginKonsolidacijaPomocneEvidencije depends on it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKonsolidacijaPomocneEvidencije(ByVal Firma As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginKonsolidacijaPomocneEvidencije
            Return MyBase.Channel.BeginKonsolidacijaPomocneEvidencije(Firma, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginKonsolidacijaPomocneEvidencije and blocks if the reply
        ''' has not arrived yet. An exception thrown here is what InvokeAsync later reports to the
        ''' completed handler as e.Error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKonsolidacijaPomocneEvidencije(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndKonsolidacijaPomocneEvidencije
            Return MyBase.Channel.EndKonsolidacijaPomocneEvidencije(result)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this adapter with the Object array built in
        ''' KonsolidacijaPomocneEvidencijeAsync. Index 0 must hold the String and index 1 the
        ''' Integer, so both places have to change together. A mismatch is not caught at compile
        ''' time: it either fails in CType at run time or converts to an unintended value.
        ''' </summary>
        Private Function OnBeginKonsolidacijaPomocneEvidencije(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginKonsolidacijaPomocneEvidencije(Firma, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs after the reply arrives and turns the single DataSet into the one-element Object
        ''' array that InvokeAsync passes on as e.Results, so the DataSet sits at index 0.
        ''' </summary>
        Private Function OnEndKonsolidacijaPomocneEvidencije(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndKonsolidacijaPomocneEvidencije(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync invokes this after both the begin and end steps, with state holding the
        ''' InvokeAsyncCompletedEventArgs. ClientBase posts it through the AsyncOperation captured
        ''' when the call started, so under a UI synchronization context the event is raised on the
        ''' thread that called KonsolidacijaPomocneEvidencijeAsync.
        ''' </summary>
        Private Sub OnKonsolidacijaPomocneEvidencijeCompleted(ByVal state As Object)
            ' KonsolidacijaPomocneEvidencijeCompletedEvent is the backing field VB creates for the
            ' event and is Nothing while no handler is attached. In that case the results,
            ' including any error in e.Error, are discarded here.
            If (Not (Me.KonsolidacijaPomocneEvidencijeCompletedEvent) Is Nothing) Then
                ' The callback signature types state as Object, so it is cast back. The typed
                ' event args then carry e.Results, e.Error, e.Cancelled and e.UserState unchanged.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent KonsolidacijaPomocneEvidencijeCompleted(Me, New KonsolidacijaPomocneEvidencijeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so e.UserState cannot be used to match a completion to a
        ''' particular call started through this overload.
        ''' </summary>
        Public Overloads Sub KonsolidacijaPomocneEvidencijeAsync(ByVal Firma As String, ByVal ZagID As Integer)
            Me.KonsolidacijaPomocneEvidencijeAsync(Firma, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately and reports the DataSet or the error through
        ''' KonsolidacijaPomocneEvidencijeCompleted. userState is passed through untouched and comes
        ''' back as e.UserState.
        ''' </summary>
        Public Overloads Sub KonsolidacijaPomocneEvidencijeAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal userState As Object)
            ' The three delegates are created on the first call on this client instance and reused
            ' afterwards, which avoids an allocation per call. The checks are not locked, so
            ' concurrent first calls may both assign, but each assignment binds the same method.
            If (Me.onBeginKonsolidacijaPomocneEvidencijeDelegate Is Nothing) Then
                Me.onBeginKonsolidacijaPomocneEvidencijeDelegate = AddressOf Me.OnBeginKonsolidacijaPomocneEvidencije
            End If
            If (Me.onEndKonsolidacijaPomocneEvidencijeDelegate Is Nothing) Then
                Me.onEndKonsolidacijaPomocneEvidencijeDelegate = AddressOf Me.OnEndKonsolidacijaPomocneEvidencije
            End If
            If (Me.onKonsolidacijaPomocneEvidencijeCompletedDelegate Is Nothing) Then
                Me.onKonsolidacijaPomocneEvidencijeCompletedDelegate = AddressOf Me.OnKonsolidacijaPomocneEvidencijeCompleted
            End If
            ' The array order {Firma, ZagID} sets the indexes that
            ' OnBeginKonsolidacijaPomocneEvidencije reads. InvokeAsync then runs the begin, end
            ' and completed delegates in that order.
            MyBase.InvokeAsync(Me.onBeginKonsolidacijaPomocneEvidencijeDelegate, New Object() {Firma, ZagID}, Me.onEndKonsolidacijaPomocneEvidencijeDelegate, Me.onKonsolidacijaPomocneEvidencijeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call in which the calling thread waits for the service's String reply. Any
        ''' failure is thrown here rather than reported through an event.
        ''' </summary>
        Public Function FEFO4_ProvjeraUnesenePomocneEvidencije(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal iVD As Short) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.FEFO4_ProvjeraUnesenePomocneEvidencije
            Return MyBase.Channel.FEFO4_ProvjeraUnesenePomocneEvidencije(FirmaID, zagID, otacZagID, iVD)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of FEFO4_ProvjeraUnesenePomocneEvidencije that passes all four values
        ''' as given. Pair it with EndFEFO4_ProvjeraUnesenePomocneEvidencije to collect the String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFEFO4_ProvjeraUnesenePomocneEvidencije(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal iVD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginFEFO4_ProvjeraUnesenePomocneEvidencije
            Return MyBase.Channel.BeginFEFO4_ProvjeraUnesenePomocneEvidencije(FirmaID, zagID, otacZagID, iVD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String produced by the call that the given IAsyncResult identifies, waiting
        ''' if the reply is still pending.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFEFO4_ProvjeraUnesenePomocneEvidencije(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndFEFO4_ProvjeraUnesenePomocneEvidencije
            Return MyBase.Channel.EndFEFO4_ProvjeraUnesenePomocneEvidencije(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the four-element array by position. For a call with ("X", 10, 5, 2), inValues(0)
        ''' gives FirmaID "X", inValues(1) gives zagID 10, inValues(2) gives otacZagID 5, and
        ''' inValues(3) gives iVD 2.
        ''' </summary>
        Private Function OnBeginFEFO4_ProvjeraUnesenePomocneEvidencije(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim zagID As Integer = CType(inValues(1),Integer)
            Dim otacZagID As Integer = CType(inValues(2),Integer)
            ' The Async overload's typed parameter boxed iVD as a Short, so this conversion yields
            ' the same value back.
            Dim iVD As Short = CType(inValues(3),Short)
            Return Me.BeginFEFO4_ProvjeraUnesenePomocneEvidencije(FirmaID, zagID, otacZagID, iVD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String reply as the single element of the results array, at index 0.
        ''' </summary>
        Private Function OnEndFEFO4_ProvjeraUnesenePomocneEvidencije(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFEFO4_ProvjeraUnesenePomocneEvidencije(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Dispatches the same way as the Konsolidacija completion: when no
        ''' FEFO4_ProvjeraUnesenePomocneEvidencijeCompleted handler is attached, nothing is raised
        ''' and the outcome is dropped.
        ''' </summary>
        Private Sub OnFEFO4_ProvjeraUnesenePomocneEvidencijeCompleted(ByVal state As Object)
            If (Not (Me.FEFO4_ProvjeraUnesenePomocneEvidencijeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent FEFO4_ProvjeraUnesenePomocneEvidencijeCompleted(Me, New FEFO4_ProvjeraUnesenePomocneEvidencijeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so e.UserState will be Nothing in the completed event.
        ''' </summary>
        Public Overloads Sub FEFO4_ProvjeraUnesenePomocneEvidencijeAsync(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal iVD As Short)
            Me.FEFO4_ProvjeraUnesenePomocneEvidencijeAsync(FirmaID, zagID, otacZagID, iVD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the String reply or any failure arrives through
        ''' FEFO4_ProvjeraUnesenePomocneEvidencijeCompleted, tagged with userState.
        ''' </summary>
        Public Overloads Sub FEFO4_ProvjeraUnesenePomocneEvidencijeAsync(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal iVD As Short, ByVal userState As Object)
            If (Me.onBeginFEFO4_ProvjeraUnesenePomocneEvidencijeDelegate Is Nothing) Then
                Me.onBeginFEFO4_ProvjeraUnesenePomocneEvidencijeDelegate = AddressOf Me.OnBeginFEFO4_ProvjeraUnesenePomocneEvidencije
            End If
            If (Me.onEndFEFO4_ProvjeraUnesenePomocneEvidencijeDelegate Is Nothing) Then
                Me.onEndFEFO4_ProvjeraUnesenePomocneEvidencijeDelegate = AddressOf Me.OnEndFEFO4_ProvjeraUnesenePomocneEvidencije
            End If
            If (Me.onFEFO4_ProvjeraUnesenePomocneEvidencijeCompletedDelegate Is Nothing) Then
                Me.onFEFO4_ProvjeraUnesenePomocneEvidencijeCompletedDelegate = AddressOf Me.OnFEFO4_ProvjeraUnesenePomocneEvidencijeCompleted
            End If
            ' The positions in this array must match indexes 0 to 3 as read in
            ' OnBeginFEFO4_ProvjeraUnesenePomocneEvidencije.
            MyBase.InvokeAsync(Me.onBeginFEFO4_ProvjeraUnesenePomocneEvidencijeDelegate, New Object() {FirmaID, zagID, otacZagID, iVD}, Me.onEndFEFO4_ProvjeraUnesenePomocneEvidencijeDelegate, Me.onFEFO4_ProvjeraUnesenePomocneEvidencijeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call whose Integer return comes with a message. sMsg is ByRef, so the caller's
        ''' variable receives the message the channel hands back.
        ''' </summary>
        Public Function FaktServisi_NovaFakturaMP_Od_JednogPredracuna(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByRef sMsg As String) As Integer Implements LineWin.CloudRMServisi2.ICloudRMServisi2.FaktServisi_NovaFakturaMP_Od_JednogPredracuna
            Return MyBase.Channel.FaktServisi_NovaFakturaMP_Od_JednogPredracuna(FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, sMsg)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking. The service's message is not available at
        ''' this point; it is delivered through the sMsg argument of
        ''' EndFaktServisi_NovaFakturaMP_Od_JednogPredracuna.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktServisi_NovaFakturaMP_Od_JednogPredracuna(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginFaktServisi_NovaFakturaMP_Od_JednogPredracuna
            Return MyBase.Channel.BeginFaktServisi_NovaFakturaMP_Od_JednogPredracuna(FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the Integer result and writes the service's message into sMsg. sMsg comes
        ''' before the IAsyncResult in the parameter list, so callers must supply a variable for it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktServisi_NovaFakturaMP_Od_JednogPredracuna(ByRef sMsg As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndFaktServisi_NovaFakturaMP_Od_JednogPredracuna
            Return MyBase.Channel.EndFaktServisi_NovaFakturaMP_Od_JednogPredracuna(sMsg, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the seven values in the order FaktServisi_NovaFakturaMP_Od_JednogPredracunaAsync
        ''' packed them. The cast to DataSet passes on the same object reference that the caller
        ''' supplied.
        ''' </summary>
        Private Function OnBeginFaktServisi_NovaFakturaMP_Od_JednogPredracuna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            Dim PostojeciID As Integer = CType(inValues(3),Integer)
            Dim VrstaSkldista As Short = CType(inValues(4),Short)
            Dim bSpojiKolicine As Boolean = CType(inValues(5),Boolean)
            ' sMsg is the caller's value from slot 6, the last one, and is handed to
            ' BeginFaktServisi_NovaFakturaMP_Od_JednogPredracuna as its ByRef argument.
            Dim sMsg As String = CType(inValues(6),String)
            Return Me.BeginFaktServisi_NovaFakturaMP_Od_JednogPredracuna(FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, sMsg, callback, asyncState)
        End Function
        
        Private Function OnEndFaktServisi_NovaFakturaMP_Od_JednogPredracuna(ByVal result As System.IAsyncResult) As Object()
            ' sMsg starts as the default for String, which is Nothing, and is then filled with the
            ' service's message by EndFaktServisi_NovaFakturaMP_Od_JednogPredracuna.
            Dim sMsg As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndFaktServisi_NovaFakturaMP_Od_JednogPredracuna(sMsg, result)
            ' The results array puts the message first and the Integer second. For example, a
            ' reply of 42 with message "ok" becomes {"ok", 42}, so whatever reads e.Results must
            ' use index 0 for sMsg and index 1 for the return value.
            Return New Object() {sMsg, retVal}
        End Function
        
        ''' <summary>
        ''' Raises FaktServisi_NovaFakturaMP_Od_JednogPredracunaCompleted with the two-element
        ''' results array, but only when a handler is attached.
        ''' </summary>
        Private Sub OnFaktServisi_NovaFakturaMP_Od_JednogPredracunaCompleted(ByVal state As Object)
            If (Not (Me.FaktServisi_NovaFakturaMP_Od_JednogPredracunaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktServisi_NovaFakturaMP_Od_JednogPredracunaCompleted(Me, New FaktServisi_NovaFakturaMP_Od_JednogPredracunaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In the event-based overloads sMsg is ByVal, so the caller's variable never changes; the
        ''' returned message is available only through the completed event.
        ''' </summary>
        Public Overloads Sub FaktServisi_NovaFakturaMP_Od_JednogPredracunaAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal sMsg As String)
            Me.FaktServisi_NovaFakturaMP_Od_JednogPredracunaAsync(FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, sMsg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the begin, end and completed delegates for this operation once per client
        ''' instance, then starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub FaktServisi_NovaFakturaMP_Od_JednogPredracunaAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal sMsg As String, ByVal userState As Object)
            If (Me.onBeginFaktServisi_NovaFakturaMP_Od_JednogPredracunaDelegate Is Nothing) Then
                Me.onBeginFaktServisi_NovaFakturaMP_Od_JednogPredracunaDelegate = AddressOf Me.OnBeginFaktServisi_NovaFakturaMP_Od_JednogPredracuna
            End If
            If (Me.onEndFaktServisi_NovaFakturaMP_Od_JednogPredracunaDelegate Is Nothing) Then
                Me.onEndFaktServisi_NovaFakturaMP_Od_JednogPredracunaDelegate = AddressOf Me.OnEndFaktServisi_NovaFakturaMP_Od_JednogPredracuna
            End If
            If (Me.onFaktServisi_NovaFakturaMP_Od_JednogPredracunaCompletedDelegate Is Nothing) Then
                Me.onFaktServisi_NovaFakturaMP_Od_JednogPredracunaCompletedDelegate = AddressOf Me.OnFaktServisi_NovaFakturaMP_Od_JednogPredracunaCompleted
            End If
            ' Packs seven values with sMsg in slot 6, and
            ' OnBeginFaktServisi_NovaFakturaMP_Od_JednogPredracuna reads them back by these exact
            ' positions.
            MyBase.InvokeAsync(Me.onBeginFaktServisi_NovaFakturaMP_Od_JednogPredracunaDelegate, New Object() {FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, sMsg}, Me.onEndFaktServisi_NovaFakturaMP_Od_JednogPredracunaDelegate, Me.onFaktServisi_NovaFakturaMP_Od_JednogPredracunaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the same arguments as FaktServisi_NovaFakturaMP_Od_JednogPredracuna plus the
        ''' Boolean izNarudzbeJe between bSpojiKolicine and sMsg. sMsg is ByRef and is overwritten
        ''' with the message the channel returns.
        ''' </summary>
        Public Function FaktServis_NovaIzKorpe(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal izNarudzbeJe As Boolean, ByRef sMsg As String) As Integer Implements LineWin.CloudRMServisi2.ICloudRMServisi2.FaktServis_NovaIzKorpe
            Return MyBase.Channel.FaktServis_NovaIzKorpe(FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, izNarudzbeJe, sMsg)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; the message produced by the service comes back only through the sMsg
        ''' argument of EndFaktServis_NovaIzKorpe.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktServis_NovaIzKorpe(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal izNarudzbeJe As Boolean, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginFaktServis_NovaIzKorpe
            Return MyBase.Channel.BeginFaktServis_NovaIzKorpe(FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, izNarudzbeJe, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the service's message into sMsg and returns the Integer result. Any failure of
        ''' the call is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktServis_NovaIzKorpe(ByRef sMsg As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndFaktServis_NovaIzKorpe
            Return MyBase.Channel.EndFaktServis_NovaIzKorpe(sMsg, result)
        End Function
        
        ''' <summary>
        ''' Unpacks eight positional values. izNarudzbeJe sits at index 6 and sMsg at index 7, one
        ''' slot later than in the operation above because of the extra Boolean.
        ''' </summary>
        Private Function OnBeginFaktServis_NovaIzKorpe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            Dim PostojeciID As Integer = CType(inValues(3),Integer)
            Dim VrstaSkldista As Short = CType(inValues(4),Short)
            Dim bSpojiKolicine As Boolean = CType(inValues(5),Boolean)
            Dim izNarudzbeJe As Boolean = CType(inValues(6),Boolean)
            Dim sMsg As String = CType(inValues(7),String)
            Return Me.BeginFaktServis_NovaIzKorpe(FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, izNarudzbeJe, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMsg starts as Nothing and EndFaktServis_NovaIzKorpe fills it. The results array again
        ''' holds the message at index 0 and the Integer at index 1.
        ''' </summary>
        Private Function OnEndFaktServis_NovaIzKorpe(ByVal result As System.IAsyncResult) As Object()
            Dim sMsg As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndFaktServis_NovaIzKorpe(sMsg, result)
            Return New Object() {sMsg, retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the outcome to FaktServis_NovaIzKorpeCompleted when a handler is attached;
        ''' otherwise the outcome is discarded.
        ''' </summary>
        Private Sub OnFaktServis_NovaIzKorpeCompleted(ByVal state As Object)
            If (Not (Me.FaktServis_NovaIzKorpeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktServis_NovaIzKorpeCompleted(Me, New FaktServis_NovaIzKorpeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. The ByVal sMsg is not updated for the caller.
        ''' </summary>
        Public Overloads Sub FaktServis_NovaIzKorpeAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal izNarudzbeJe As Boolean, ByVal sMsg As String)
            Me.FaktServis_NovaIzKorpeAsync(FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, izNarudzbeJe, sMsg, Nothing)
        End Sub
        
        Public Overloads Sub FaktServis_NovaIzKorpeAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal izNarudzbeJe As Boolean, ByVal sMsg As String, ByVal userState As Object)
            If (Me.onBeginFaktServis_NovaIzKorpeDelegate Is Nothing) Then
                Me.onBeginFaktServis_NovaIzKorpeDelegate = AddressOf Me.OnBeginFaktServis_NovaIzKorpe
            End If
            If (Me.onEndFaktServis_NovaIzKorpeDelegate Is Nothing) Then
                Me.onEndFaktServis_NovaIzKorpeDelegate = AddressOf Me.OnEndFaktServis_NovaIzKorpe
            End If
            If (Me.onFaktServis_NovaIzKorpeCompletedDelegate Is Nothing) Then
                Me.onFaktServis_NovaIzKorpeCompletedDelegate = AddressOf Me.OnFaktServis_NovaIzKorpeCompleted
            End If
            ' The array order must stay aligned with the indexes read in
            ' OnBeginFaktServis_NovaIzKorpe, including sMsg in the last slot, index 7.
            MyBase.InvokeAsync(Me.onBeginFaktServis_NovaIzKorpeDelegate, New Object() {FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, izNarudzbeJe, sMsg}, Me.onEndFaktServis_NovaIzKorpeDelegate, Me.onFaktServis_NovaIzKorpeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends a DataSet plus OrderField and waits for the DataSet the service
        ''' returns.
        ''' </summary>
        Public Function PrintKalkulacijaZbirno(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.PrintKalkulacijaZbirno
            Return MyBase.Channel.PrintKalkulacijaZbirno(FirmaID, dsNiz, OrderField)
        End Function
        
        ''' <summary>
        ''' Starts PrintKalkulacijaZbirno without blocking; the resulting DataSet is collected with
        ''' EndPrintKalkulacijaZbirno.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintKalkulacijaZbirno(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginPrintKalkulacijaZbirno
            Return MyBase.Channel.BeginPrintKalkulacijaZbirno(FirmaID, dsNiz, OrderField, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet for the given IAsyncResult, waiting if the reply is still pending,
        ''' and throws if the call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintKalkulacijaZbirno(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndPrintKalkulacijaZbirno
            Return MyBase.Channel.EndPrintKalkulacijaZbirno(result)
        End Function
        
        ''' <summary>
        ''' Reads three positional values, FirmaID at 0, the DataSet at 1 and OrderField at 2,
        ''' matching the array built in PrintKalkulacijaZbirnoAsync.
        ''' </summary>
        Private Function OnBeginPrintKalkulacijaZbirno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim dsNiz As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim OrderField As String = CType(inValues(2),String)
            Return Me.BeginPrintKalkulacijaZbirno(FirmaID, dsNiz, OrderField, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the single DataSet result at index 0.
        ''' </summary>
        Private Function OnEndPrintKalkulacijaZbirno(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintKalkulacijaZbirno(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' When a handler is attached, raises PrintKalkulacijaZbirnoCompleted with the results,
        ''' error, cancellation flag and user state.
        ''' </summary>
        Private Sub OnPrintKalkulacijaZbirnoCompleted(ByVal state As Object)
            If (Not (Me.PrintKalkulacijaZbirnoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintKalkulacijaZbirnoCompleted(Me, New PrintKalkulacijaZbirnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub PrintKalkulacijaZbirnoAsync(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String)
            Me.PrintKalkulacijaZbirnoAsync(FirmaID, dsNiz, OrderField, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately; the DataSet or the error arrives in
        ''' PrintKalkulacijaZbirnoCompleted.
        ''' </summary>
        Public Overloads Sub PrintKalkulacijaZbirnoAsync(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String, ByVal userState As Object)
            If (Me.onBeginPrintKalkulacijaZbirnoDelegate Is Nothing) Then
                Me.onBeginPrintKalkulacijaZbirnoDelegate = AddressOf Me.OnBeginPrintKalkulacijaZbirno
            End If
            If (Me.onEndPrintKalkulacijaZbirnoDelegate Is Nothing) Then
                Me.onEndPrintKalkulacijaZbirnoDelegate = AddressOf Me.OnEndPrintKalkulacijaZbirno
            End If
            If (Me.onPrintKalkulacijaZbirnoCompletedDelegate Is Nothing) Then
                Me.onPrintKalkulacijaZbirnoCompletedDelegate = AddressOf Me.OnPrintKalkulacijaZbirnoCompleted
            End If
            ' The order {FirmaID, dsNiz, OrderField} must match the reads in
            ' OnBeginPrintKalkulacijaZbirno.
            MyBase.InvokeAsync(Me.onBeginPrintKalkulacijaZbirnoDelegate, New Object() {FirmaID, dsNiz, OrderField}, Me.onEndPrintKalkulacijaZbirnoDelegate, Me.onPrintKalkulacijaZbirnoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with a Decimal POPUSTPOS and a Short VrstaOsnovice. It returns the String
        ''' reply, and a failure is thrown to the caller.
        ''' </summary>
        Public Function Fakture_GlobalniPopust(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NAZIVPOPUSTA As String, ByVal POPUSTPOS As Decimal, ByVal VrstaOsnovice As Short) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Fakture_GlobalniPopust
            Return MyBase.Channel.Fakture_GlobalniPopust(FirmaID, ZagID, NAZIVPOPUSTA, POPUSTPOS, VrstaOsnovice)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_GlobalniPopust(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NAZIVPOPUSTA As String, ByVal POPUSTPOS As Decimal, ByVal VrstaOsnovice As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginFakture_GlobalniPopust
            Return MyBase.Channel.BeginFakture_GlobalniPopust(FirmaID, ZagID, NAZIVPOPUSTA, POPUSTPOS, VrstaOsnovice, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_GlobalniPopust(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndFakture_GlobalniPopust
            Return MyBase.Channel.EndFakture_GlobalniPopust(result)
        End Function
        
        Private Function OnBeginFakture_GlobalniPopust(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim NAZIVPOPUSTA As String = CType(inValues(2),String)
            ' The Async overload boxed POPUSTPOS as a Decimal, so this conversion returns the same
            ' Decimal with no rounding; for example, 12.5 stays 12.5.
            Dim POPUSTPOS As Decimal = CType(inValues(3),Decimal)
            Dim VrstaOsnovice As Short = CType(inValues(4),Short)
            Return Me.BeginFakture_GlobalniPopust(FirmaID, ZagID, NAZIVPOPUSTA, POPUSTPOS, VrstaOsnovice, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the String reply at index 0 of the results array.
        ''' </summary>
        Private Function OnEndFakture_GlobalniPopust(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_GlobalniPopust(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Dispatches to Fakture_GlobalniPopustCompleted; with no handler attached, the outcome is
        ''' dropped.
        ''' </summary>
        Private Sub OnFakture_GlobalniPopustCompleted(ByVal state As Object)
            If (Not (Me.Fakture_GlobalniPopustCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_GlobalniPopustCompleted(Me, New Fakture_GlobalniPopustCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Fakture_GlobalniPopustAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NAZIVPOPUSTA As String, ByVal POPUSTPOS As Decimal, ByVal VrstaOsnovice As Short)
            Me.Fakture_GlobalniPopustAsync(FirmaID, ZagID, NAZIVPOPUSTA, POPUSTPOS, VrstaOsnovice, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets up the delegates lazily, then calls InvokeAsync; userState comes back as
        ''' e.UserState.
        ''' </summary>
        Public Overloads Sub Fakture_GlobalniPopustAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NAZIVPOPUSTA As String, ByVal POPUSTPOS As Decimal, ByVal VrstaOsnovice As Short, ByVal userState As Object)
            If (Me.onBeginFakture_GlobalniPopustDelegate Is Nothing) Then
                Me.onBeginFakture_GlobalniPopustDelegate = AddressOf Me.OnBeginFakture_GlobalniPopust
            End If
            If (Me.onEndFakture_GlobalniPopustDelegate Is Nothing) Then
                Me.onEndFakture_GlobalniPopustDelegate = AddressOf Me.OnEndFakture_GlobalniPopust
            End If
            If (Me.onFakture_GlobalniPopustCompletedDelegate Is Nothing) Then
                Me.onFakture_GlobalniPopustCompletedDelegate = AddressOf Me.OnFakture_GlobalniPopustCompleted
            End If
            ' Array positions 0 to 4 match the reads in OnBeginFakture_GlobalniPopust.
            MyBase.InvokeAsync(Me.onBeginFakture_GlobalniPopustDelegate, New Object() {FirmaID, ZagID, NAZIVPOPUSTA, POPUSTPOS, VrstaOsnovice}, Me.onEndFakture_GlobalniPopustDelegate, Me.onFakture_GlobalniPopustCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request/response form of the operation: the parameters travel inside a ServisiRequest4,
        ''' and the reply is a ResponseDT holding a DataTable and an Odgovor string. This overload
        ''' is the interface implementation, and the flat overloads below route through it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Predracuni_KontrolaRaspolozivostiArtikala(ByVal request As LineWin.CloudRMServisi2.ServisiRequest4) As LineWin.CloudRMServisi2.ResponseDT Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Predracuni_KontrolaRaspolozivostiArtikala
            Return MyBase.Channel.Predracuni_KontrolaRaspolozivostiArtikala(request)
        End Function
        
        ''' <summary>
        ''' Flat-parameter overload that copies the four arguments into a new ServisiRequest4 and
        ''' makes the blocking call. It then splits the ResponseDT into the DataTable it returns and
        ''' the ByRef Odgovor text.
        ''' </summary>
        Public Function Predracuni_KontrolaRaspolozivostiArtikala(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal NaDan As Date, ByVal SkladID As Integer, ByRef Odgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi2.ServisiRequest4 = New LineWin.CloudRMServisi2.ServisiRequest4()
            inValue.FirmaID = FirmaID
            inValue.ID_ili_Skladiste = ID_ili_Skladiste
            inValue.NaDan = NaDan
            inValue.SkladID = SkladID
            ' Calling through the interface reaches the request-taking implementation above, which
            ' forwards to MyBase.Channel.
            Dim retVal As LineWin.CloudRMServisi2.ResponseDT = CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).Predracuni_KontrolaRaspolozivostiArtikala(inValue)
            ' Odgovor is assigned before the DataTable is returned, so the caller gets both values
            ' from the same reply.
            Odgovor = retVal.Odgovor
            Return retVal.DT
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the request form; the returned IAsyncResult identifies this call
        ''' for its End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPredracuni_KontrolaRaspolozivostiArtikala(ByVal request As LineWin.CloudRMServisi2.ServisiRequest4, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginPredracuni_KontrolaRaspolozivostiArtikala
            Return MyBase.Channel.BeginPredracuni_KontrolaRaspolozivostiArtikala(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat-parameter start that builds the same ServisiRequest4 as the blocking flat overload
        ''' and begins the call with it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPredracuni_KontrolaRaspolozivostiArtikala(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal NaDan As Date, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi2.ServisiRequest4 = New LineWin.CloudRMServisi2.ServisiRequest4()
            inValue.FirmaID = FirmaID
            inValue.ID_ili_Skladiste = ID_ili_Skladiste
            inValue.NaDan = NaDan
            inValue.SkladID = SkladID
            ' Routes through the interface so that the request-form Begin above makes the channel
            ' call; callback and asyncState are passed on unchanged.
            Return CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).BeginPredracuni_KontrolaRaspolozivostiArtikala(inValue, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
