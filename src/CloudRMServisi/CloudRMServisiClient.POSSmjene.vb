' Forwards a set of POS operations from the client to a WCF service through ClientBase and its
' Channel, offering each operation in up to three calling styles. The plain method blocks on
' MyBase.Channel, the Begin/End pair follows the IAsyncResult pattern, and the XxxAsync overloads
' use the event-based pattern that ClientBase.InvokeAsync drives. In the event path, XxxAsync
' packs its arguments into an Object array and InvokeAsync hands that array to OnBeginXxx, which
' unpacks it by position and calls BeginXxx. On completion, OnEndXxx calls EndXxx and packs the
' results into a new array, and OnXxxCompleted wraps that array into event args and raises
' XxxCompleted. The three delegates for each operation are created lazily and cached in instance
' fields that every call on this client shares, while operations built on request and response
' objects get extra overloads that flatten those objects into plain parameters and ByRef outputs.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Starts POS_OznaciNaruzbeKaoZatvorene without blocking: the call returns at once, the
        ''' outcome arrives later through the completion delegate, and userState is handed back so a
        ''' caller can tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub POS_OznaciNaruzbeKaoZatvoreneAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal NarudzbeSuZaglavlja As Boolean, ByVal userState As Object)
            ' Each delegate is built only on the first async call and is then reused from its
            ' field, so repeated calls do not allocate new delegates; InvokeAsync needs all three
            ' to be set before it runs.
            If (Me.onBeginPOS_OznaciNaruzbeKaoZatvoreneDelegate Is Nothing) Then
                Me.onBeginPOS_OznaciNaruzbeKaoZatvoreneDelegate = AddressOf Me.OnBeginPOS_OznaciNaruzbeKaoZatvorene
            End If
            If (Me.onEndPOS_OznaciNaruzbeKaoZatvoreneDelegate Is Nothing) Then
                Me.onEndPOS_OznaciNaruzbeKaoZatvoreneDelegate = AddressOf Me.OnEndPOS_OznaciNaruzbeKaoZatvorene
            End If
            If (Me.onPOS_OznaciNaruzbeKaoZatvoreneCompletedDelegate Is Nothing) Then
                Me.onPOS_OznaciNaruzbeKaoZatvoreneCompletedDelegate = AddressOf Me.OnPOS_OznaciNaruzbeKaoZatvoreneCompleted
            End If
            ' The array order FirmaID, xDT, NarudzbeSuZaglavlja is the positional contract that
            ' the begin delegate reads back by index, so adding or reordering a parameter means
            ' changing both places together.
            Me.InvokeAsync(Me.onBeginPOS_OznaciNaruzbeKaoZatvoreneDelegate, New Object() {FirmaID, xDT, NarudzbeSuZaglavlja}, Me.onEndPOS_OznaciNaruzbeKaoZatvoreneDelegate, Me.onPOS_OznaciNaruzbeKaoZatvoreneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits for the service reply and returns the DataSet the channel gives
        ''' back; any fault or communication error raised by the channel reaches the caller
        ''' directly.
        ''' </summary>
        Public Function POS_SmjeneNaKasi(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal SmjenaNaNivouProdavnice As Short) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_SmjeneNaKasi
            Return MyBase.Channel.POS_SmjeneNaKasi(FirmaID, Prodavnica, Kasa, SmjenaNaNivouProdavnice)
        End Function
        
        ''' <summary>
        ''' The Advanced browsable state keeps this out of the default IntelliSense list. The
        ''' IAsyncResult it returns must later be passed to EndPOS_SmjeneNaKasi to collect the
        ''' DataSet, and the callback runs when the reply is ready.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_SmjeneNaKasi(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal SmjenaNaNivouProdavnice As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_SmjeneNaKasi
            Return MyBase.Channel.BeginPOS_SmjeneNaKasi(FirmaID, Prodavnica, Kasa, SmjenaNaNivouProdavnice, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginPOS_SmjeneNaKasi; if the reply has not arrived yet
        ''' this waits, and an error from the service surfaces here rather than at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_SmjeneNaKasi(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_SmjeneNaKasi
            Return MyBase.Channel.EndPOS_SmjeneNaKasi(result)
        End Function
        
        ''' <summary>
        ''' Adapter for InvokeAsync, which deals only in Object arrays: indices 0 to 3 mirror the
        ''' array built in POS_SmjeneNaKasiAsync, and each CType turns the boxed value back into its
        ''' declared type before the typed Begin overload is called.
        ''' </summary>
        Private Function OnBeginPOS_SmjeneNaKasi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Prodavnica As Short = CType(inValues(1),Short)
            Dim Kasa As Short = CType(inValues(2),Short)
            Dim SmjenaNaNivouProdavnice As Short = CType(inValues(3),Short)
            Return Me.BeginPOS_SmjeneNaKasi(FirmaID, Prodavnica, Kasa, SmjenaNaNivouProdavnice, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single DataSet in a one-element array; InvokeAsync keeps it as the Results
        ''' that OnPOS_SmjeneNaKasiCompleted passes on to the event args.
        ''' </summary>
        Private Function OnEndPOS_SmjeneNaKasi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPOS_SmjeneNaKasi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. POS_SmjeneNaKasiCompletedEvent is the backing field VB
        ''' creates for the event, so the Nothing test drops the result quietly when no handler is
        ''' attached. Errors and cancellation arrive in e.Error and e.Cancelled instead of being
        ''' thrown.
        ''' </summary>
        Private Sub OnPOS_SmjeneNaKasiCompleted(ByVal state As Object)
            If (Not (Me.POS_SmjeneNaKasiCompletedEvent) Is Nothing) Then
                ' The state object InvokeAsync passes is its own completed-event args, so the cast
                ' exposes Results, Error, Cancelled and UserState for re-wrapping into the typed
                ' args.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_SmjeneNaKasiCompleted(Me, New POS_SmjeneNaKasiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers cannot tell two such
        ''' calls apart by their state.
        ''' </summary>
        Public Overloads Sub POS_SmjeneNaKasiAsync(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal SmjenaNaNivouProdavnice As Short)
            Me.POS_SmjeneNaKasiAsync(FirmaID, Prodavnica, Kasa, SmjenaNaNivouProdavnice, Nothing)
        End Sub
        
        Public Overloads Sub POS_SmjeneNaKasiAsync(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal SmjenaNaNivouProdavnice As Short, ByVal userState As Object)
            If (Me.onBeginPOS_SmjeneNaKasiDelegate Is Nothing) Then
                Me.onBeginPOS_SmjeneNaKasiDelegate = AddressOf Me.OnBeginPOS_SmjeneNaKasi
            End If
            If (Me.onEndPOS_SmjeneNaKasiDelegate Is Nothing) Then
                Me.onEndPOS_SmjeneNaKasiDelegate = AddressOf Me.OnEndPOS_SmjeneNaKasi
            End If
            If (Me.onPOS_SmjeneNaKasiCompletedDelegate Is Nothing) Then
                Me.onPOS_SmjeneNaKasiCompletedDelegate = AddressOf Me.OnPOS_SmjeneNaKasiCompleted
            End If
            ' Packs the four values in the order OnBeginPOS_SmjeneNaKasi unpacks them; the Short
            ' values are boxed here and unboxed there.
            Me.InvokeAsync(Me.onBeginPOS_SmjeneNaKasiDelegate, New Object() {FirmaID, Prodavnica, Kasa, SmjenaNaNivouProdavnice}, Me.onEndPOS_SmjeneNaKasiDelegate, Me.onPOS_SmjeneNaKasiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call in which iNacin sits between FirmaID and Prodavnica, unlike
        ''' POS_PrometSmjene, which otherwise takes the same arguments but returns a Decimal instead
        ''' of a DataSet.
        ''' </summary>
        Public Function POS_PrometSmjene_DOS(ByVal FirmaID As String, ByVal iNacin As Short, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_PrometSmjene_DOS
            Return MyBase.Channel.POS_PrometSmjene_DOS(FirmaID, iNacin, Prodavnica, Kasa, ZaSmjenu)
        End Function
        
        ''' <summary>
        ''' Begin half of the IAsyncResult pair; the returned token must go to
        ''' EndPOS_PrometSmjene_DOS to obtain the DataSet or the service error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_PrometSmjene_DOS(ByVal FirmaID As String, ByVal iNacin As Short, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_PrometSmjene_DOS
            Return MyBase.Channel.BeginPOS_PrometSmjene_DOS(FirmaID, iNacin, Prodavnica, Kasa, ZaSmjenu, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_PrometSmjene_DOS(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_PrometSmjene_DOS
            Return MyBase.Channel.EndPOS_PrometSmjene_DOS(result)
        End Function
        
        ''' <summary>
        ''' Unpacks five values. Index 4 is ZaSmjenu, read as Integer, and it is the only numeric
        ''' slot that is not Short, matching the array built in POS_PrometSmjene_DOSAsync.
        ''' </summary>
        Private Function OnBeginPOS_PrometSmjene_DOS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iNacin As Short = CType(inValues(1),Short)
            Dim Prodavnica As Short = CType(inValues(2),Short)
            Dim Kasa As Short = CType(inValues(3),Short)
            Dim ZaSmjenu As Integer = CType(inValues(4),Integer)
            Return Me.BeginPOS_PrometSmjene_DOS(FirmaID, iNacin, Prodavnica, Kasa, ZaSmjenu, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A one-element result array holding the DataSet, read back as e.Results in
        ''' OnPOS_PrometSmjene_DOSCompleted.
        ''' </summary>
        Private Function OnEndPOS_PrometSmjene_DOS(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPOS_PrometSmjene_DOS(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises POS_PrometSmjene_DOSCompleted only when a handler exists; the typed args receive
        ''' e.Results together with e.Error, e.Cancelled and e.UserState.
        ''' </summary>
        Private Sub OnPOS_PrometSmjene_DOSCompleted(ByVal state As Object)
            If (Not (Me.POS_PrometSmjene_DOSCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_PrometSmjene_DOSCompleted(Me, New POS_PrometSmjene_DOSCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub POS_PrometSmjene_DOSAsync(ByVal FirmaID As String, ByVal iNacin As Short, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer)
            Me.POS_PrometSmjene_DOSAsync(FirmaID, iNacin, Prodavnica, Kasa, ZaSmjenu, Nothing)
        End Sub
        
        ''' <summary>
        ''' For example, POS_PrometSmjene_DOSAsync("F1", 2, 1, 3, 15, tok) stores {"F1", 2S, 1S, 3S,
        ''' 15} in the array, and OnBeginPOS_PrometSmjene_DOS reads those values back at indices 0
        ''' to 4 in the same order, with tok returned in e.UserState.
        ''' </summary>
        Public Overloads Sub POS_PrometSmjene_DOSAsync(ByVal FirmaID As String, ByVal iNacin As Short, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer, ByVal userState As Object)
            If (Me.onBeginPOS_PrometSmjene_DOSDelegate Is Nothing) Then
                Me.onBeginPOS_PrometSmjene_DOSDelegate = AddressOf Me.OnBeginPOS_PrometSmjene_DOS
            End If
            If (Me.onEndPOS_PrometSmjene_DOSDelegate Is Nothing) Then
                Me.onEndPOS_PrometSmjene_DOSDelegate = AddressOf Me.OnEndPOS_PrometSmjene_DOS
            End If
            If (Me.onPOS_PrometSmjene_DOSCompletedDelegate Is Nothing) Then
                Me.onPOS_PrometSmjene_DOSCompletedDelegate = AddressOf Me.OnPOS_PrometSmjene_DOSCompleted
            End If
            Me.InvokeAsync(Me.onBeginPOS_PrometSmjene_DOSDelegate, New Object() {FirmaID, iNacin, Prodavnica, Kasa, ZaSmjenu}, Me.onEndPOS_PrometSmjene_DOSDelegate, Me.onPOS_PrometSmjene_DOSCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call whose Decimal result comes straight from the channel; a failed call throws
        ''' rather than yielding a value.
        ''' </summary>
        Public Function POS_PrometSmjene(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer) As Decimal Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_PrometSmjene
            Return MyBase.Channel.POS_PrometSmjene(FirmaID, Prodavnica, Kasa, ZaSmjenu)
        End Function
        
        ''' <summary>
        ''' Begin half for the Decimal-returning operation; pair it with EndPOS_PrometSmjene using
        ''' the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_PrometSmjene(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_PrometSmjene
            Return MyBase.Channel.BeginPOS_PrometSmjene(FirmaID, Prodavnica, Kasa, ZaSmjenu, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_PrometSmjene(ByVal result As System.IAsyncResult) As Decimal Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_PrometSmjene
            Return MyBase.Channel.EndPOS_PrometSmjene(result)
        End Function
        
        Private Function OnBeginPOS_PrometSmjene(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Prodavnica As Short = CType(inValues(1),Short)
            Dim Kasa As Short = CType(inValues(2),Short)
            Dim ZaSmjenu As Integer = CType(inValues(3),Integer)
            Return Me.BeginPOS_PrometSmjene(FirmaID, Prodavnica, Kasa, ZaSmjenu, callback, asyncState)
        End Function
        
        Private Function OnEndPOS_PrometSmjene(ByVal result As System.IAsyncResult) As Object()
            ' The Decimal is boxed into the result array, so the event args find it at index 0.
            Dim retVal As Decimal = Me.EndPOS_PrometSmjene(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same completion step as the other operations; when no handler is attached, the Decimal
        ''' is discarded.
        ''' </summary>
        Private Sub OnPOS_PrometSmjeneCompleted(ByVal state As Object)
            If (Not (Me.POS_PrometSmjeneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_PrometSmjeneCompleted(Me, New POS_PrometSmjeneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub POS_PrometSmjeneAsync(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer)
            Me.POS_PrometSmjeneAsync(FirmaID, Prodavnica, Kasa, ZaSmjenu, Nothing)
        End Sub
        
        Public Overloads Sub POS_PrometSmjeneAsync(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer, ByVal userState As Object)
            If (Me.onBeginPOS_PrometSmjeneDelegate Is Nothing) Then
                Me.onBeginPOS_PrometSmjeneDelegate = AddressOf Me.OnBeginPOS_PrometSmjene
            End If
            If (Me.onEndPOS_PrometSmjeneDelegate Is Nothing) Then
                Me.onEndPOS_PrometSmjeneDelegate = AddressOf Me.OnEndPOS_PrometSmjene
            End If
            If (Me.onPOS_PrometSmjeneCompletedDelegate Is Nothing) Then
                Me.onPOS_PrometSmjeneCompletedDelegate = AddressOf Me.OnPOS_PrometSmjeneCompleted
            End If
            Me.InvokeAsync(Me.onBeginPOS_PrometSmjeneDelegate, New Object() {FirmaID, Prodavnica, Kasa, ZaSmjenu}, Me.onEndPOS_PrometSmjeneDelegate, Me.onPOS_PrometSmjeneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-style form that takes the whole POSKasaReq5 and returns the whole
        ''' ServisiResponseDS. This is the interface member backed by the channel, while the
        ''' flattened overload below is the everyday entry point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function POS_PregledSmjeneTouch(ByVal request As LineWin.CloudRMServisi.POSKasaReq5) As LineWin.CloudRMServisi.ServisiResponseDS Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_PregledSmjeneTouch
            Return MyBase.Channel.POS_PregledSmjeneTouch(request)
        End Function
        
        ''' <summary>
        ''' Builds a POSKasaReq5 from the five arguments, sends it, then splits the
        ''' ServisiResponseDS in two: xDS goes out through the ByRef parameter and sOdgovor becomes
        ''' the return value.
        ''' </summary>
        Public Function POS_PregledSmjeneTouch(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal SaNarudzbama As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef xDS As System.Data.DataSet) As String
            Dim inValue As LineWin.CloudRMServisi.POSKasaReq5 = New LineWin.CloudRMServisi.POSKasaReq5
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Kasa_ili_Stol = Kasa_ili_Stol
            inValue.BF_ili_Smjena = BF_ili_Smjena
            inValue.SaNarudzbama = SaNarudzbama
            ' Calling through the interface routes this into the request-object implementation, so
            ' the flattened and message forms share one path to the channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDS = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).POS_PregledSmjeneTouch(inValue)
            xDS = retVal.xDS
            Return retVal.sOdgovor
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_PregledSmjeneTouch(ByVal request As LineWin.CloudRMServisi.POSKasaReq5, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_PregledSmjeneTouch
            Return MyBase.Channel.BeginPOS_PregledSmjeneTouch(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin overload used by OnBeginPOS_PregledSmjeneTouch; it fills a POSKasaReq5
        ''' field by field exactly as the blocking overload does, so both paths send identical
        ''' requests.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_PregledSmjeneTouch(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal SaNarudzbama As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.POSKasaReq5 = New LineWin.CloudRMServisi.POSKasaReq5
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Kasa_ili_Stol = Kasa_ili_Stol
            inValue.BF_ili_Smjena = BF_ili_Smjena
            inValue.SaNarudzbama = SaNarudzbama
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPOS_PregledSmjeneTouch(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End overload that returns the raw ServisiResponseDS; the overload below unpacks it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_PregledSmjeneTouch(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDS Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_PregledSmjeneTouch
            Return MyBase.Channel.EndPOS_PregledSmjeneTouch(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the asynchronous response in the same shape as the blocking overload, with the
        ''' DataSet through xDS and sOdgovor as the result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_PregledSmjeneTouch(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef xDS As System.Data.DataSet) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDS = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPOS_PregledSmjeneTouch(result)
            xDS = retVal.xDS
            Return retVal.sOdgovor
        End Function
        
        ''' <summary>
        ''' Five slots in the order POS_PregledSmjeneTouchAsync stores them: FirmaID, Skladiste,
        ''' Kasa_ili_Stol, BF_ili_Smjena as Integer, and SaNarudzbama.
        ''' </summary>
        Private Function OnBeginPOS_PregledSmjeneTouch(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim Kasa_ili_Stol As Short = CType(inValues(2),Short)
            Dim BF_ili_Smjena As Integer = CType(inValues(3),Integer)
            Dim SaNarudzbama As Short = CType(inValues(4),Short)
            Return Me.BeginPOS_PregledSmjeneTouch(FirmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena, SaNarudzbama, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Two results come back, so the array order is fixed: index 0 holds the DataSet and index
        ''' 1 the sOdgovor string, and POS_PregledSmjeneTouchCompletedEventArgs is built from this
        ''' array as e.Results.
        ''' </summary>
        Private Function OnEndPOS_PregledSmjeneTouch(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is filled through the ByRef parameter of the End overload.
            Dim xDS As System.Data.DataSet = CType(Nothing,System.Data.DataSet)
            Dim retVal As String = Me.EndPOS_PregledSmjeneTouch(result, xDS)
            Return New Object() {xDS, retVal}
        End Function
        
        ''' <summary>
        ''' Raises POS_PregledSmjeneTouchCompleted only when a handler is attached, passing the
        ''' two-element result array along with the error, cancel flag and user state.
        ''' </summary>
        Private Sub OnPOS_PregledSmjeneTouchCompleted(ByVal state As Object)
            If (Not (Me.POS_PregledSmjeneTouchCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_PregledSmjeneTouchCompleted(Me, New POS_PregledSmjeneTouchCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub POS_PregledSmjeneTouchAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal SaNarudzbama As Short)
            Me.POS_PregledSmjeneTouchAsync(FirmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena, SaNarudzbama, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate caching and argument packing as the other operations; the
        ''' five values must stay in the order OnBeginPOS_PregledSmjeneTouch reads them.
        ''' </summary>
        Public Overloads Sub POS_PregledSmjeneTouchAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal SaNarudzbama As Short, ByVal userState As Object)
            If (Me.onBeginPOS_PregledSmjeneTouchDelegate Is Nothing) Then
                Me.onBeginPOS_PregledSmjeneTouchDelegate = AddressOf Me.OnBeginPOS_PregledSmjeneTouch
            End If
            If (Me.onEndPOS_PregledSmjeneTouchDelegate Is Nothing) Then
                Me.onEndPOS_PregledSmjeneTouchDelegate = AddressOf Me.OnEndPOS_PregledSmjeneTouch
            End If
            If (Me.onPOS_PregledSmjeneTouchCompletedDelegate Is Nothing) Then
                Me.onPOS_PregledSmjeneTouchCompletedDelegate = AddressOf Me.OnPOS_PregledSmjeneTouchCompleted
            End If
            Me.InvokeAsync(Me.onBeginPOS_PregledSmjeneTouchDelegate, New Object() {FirmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena, SaNarudzbama}, Me.onEndPOS_PregledSmjeneTouchDelegate, Me.onPOS_PregledSmjeneTouchCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with no return value, so success is shown only by the absence of an
        ''' exception.
        ''' </summary>
        Public Sub POS_KrajSmjene(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal naNivouProdavnice As Short) Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_KrajSmjene
            MyBase.Channel.POS_KrajSmjene(FirmaID, Prodavnica, Kasa, naNivouProdavnice)
        End Sub
        
        ''' <summary>
        ''' Begin half for POS_KrajSmjene; EndPOS_KrajSmjene must be called with the returned
        ''' IAsyncResult to learn whether the call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_KrajSmjene(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal naNivouProdavnice As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_KrajSmjene
            Return MyBase.Channel.BeginPOS_KrajSmjene(FirmaID, Prodavnica, Kasa, naNivouProdavnice, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndPOS_KrajSmjene(ByVal result As System.IAsyncResult) Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_KrajSmjene
            MyBase.Channel.EndPOS_KrajSmjene(result)
        End Sub
        
        Private Function OnBeginPOS_KrajSmjene(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Prodavnica As Short = CType(inValues(1),Short)
            Dim Kasa As Short = CType(inValues(2),Short)
            Dim naNivouProdavnice As Short = CType(inValues(3),Short)
            Return Me.BeginPOS_KrajSmjene(FirmaID, Prodavnica, Kasa, naNivouProdavnice, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' POS_KrajSmjene yields no data, so Nothing is returned as the result array once End has
        ''' confirmed completion or thrown the service error.
        ''' </summary>
        Private Function OnEndPOS_KrajSmjene(ByVal result As System.IAsyncResult) As Object()
            Me.EndPOS_KrajSmjene(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Because there is no result, the event carries a plain AsyncCompletedEventArgs holding
        ''' only the error, cancel flag and user state.
        ''' </summary>
        Private Sub OnPOS_KrajSmjeneCompleted(ByVal state As Object)
            If (Not (Me.POS_KrajSmjeneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_KrajSmjeneCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub POS_KrajSmjeneAsync(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal naNivouProdavnice As Short)
            Me.POS_KrajSmjeneAsync(FirmaID, Prodavnica, Kasa, naNivouProdavnice, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID, Prodavnica, Kasa and naNivouProdavnice for OnBeginPOS_KrajSmjene;
        ''' completion is signalled through POS_KrajSmjeneCompleted.
        ''' </summary>
        Public Overloads Sub POS_KrajSmjeneAsync(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal naNivouProdavnice As Short, ByVal userState As Object)
            If (Me.onBeginPOS_KrajSmjeneDelegate Is Nothing) Then
                Me.onBeginPOS_KrajSmjeneDelegate = AddressOf Me.OnBeginPOS_KrajSmjene
            End If
            If (Me.onEndPOS_KrajSmjeneDelegate Is Nothing) Then
                Me.onEndPOS_KrajSmjeneDelegate = AddressOf Me.OnEndPOS_KrajSmjene
            End If
            If (Me.onPOS_KrajSmjeneCompletedDelegate Is Nothing) Then
                Me.onPOS_KrajSmjeneCompletedDelegate = AddressOf Me.OnPOS_KrajSmjeneCompleted
            End If
            Me.InvokeAsync(Me.onBeginPOS_KrajSmjeneDelegate, New Object() {FirmaID, Prodavnica, Kasa, naNivouProdavnice}, Me.onEndPOS_KrajSmjeneDelegate, Me.onPOS_KrajSmjeneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-style form that takes a ServisiRequest and returns a ServisiResponse; the
        ''' flattened overload below wraps it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function POS_SnimiGrupaPrint(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_SnimiGrupaPrint
            Return MyBase.Channel.POS_SnimiGrupaPrint(request)
        End Function
        
        ''' <summary>
        ''' Puts FirmaID and xDT into a ServisiRequest, sends it, and splits the ServisiResponse:
        ''' the integer odgovor comes out through the ByRef parameter and SMessgae is returned.
        ''' </summary>
        Public Function POS_SnimiGrupaPrint(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).POS_SnimiGrupaPrint(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_SnimiGrupaPrint(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_SnimiGrupaPrint
            Return MyBase.Channel.BeginPOS_SnimiGrupaPrint(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin overload that builds the same ServisiRequest as the blocking form;
        ''' OnBeginPOS_SnimiGrupaPrint calls this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_SnimiGrupaPrint(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPOS_SnimiGrupaPrint(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_SnimiGrupaPrint(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_SnimiGrupaPrint
            Return MyBase.Channel.EndPOS_SnimiGrupaPrint(result)
        End Function
        
        ''' <summary>
        ''' Finishes the asynchronous call and unpacks the response in the same shape as the
        ''' blocking overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_SnimiGrupaPrint(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPOS_SnimiGrupaPrint(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is the DataTable, as placed by POS_SnimiGrupaPrintAsync.
        ''' </summary>
        Private Function OnBeginPOS_SnimiGrupaPrint(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginPOS_SnimiGrupaPrint(FirmaID, xDT, callback, asyncState)
        End Function
        
        Private Function OnEndPOS_SnimiGrupaPrint(ByVal result As System.IAsyncResult) As Object()
            ' CType(Nothing, Integer) gives 0, and the value is overwritten through the ByRef
            ' parameter when End returns normally.
            Dim odgovor1 As Integer = CType(Nothing,Integer)
            Dim retVal As String = Me.EndPOS_SnimiGrupaPrint(result, odgovor1)
            ' The result order is the integer odgovor at index 0 and the SMessgae string at index
            ' 1, which POS_SnimiGrupaPrintCompletedEventArgs receives as e.Results.
            Return New Object() {odgovor1, retVal}
        End Function
        
        ''' <summary>
        ''' Raises POS_SnimiGrupaPrintCompleted only when a handler is attached; otherwise the two
        ''' results are discarded.
        ''' </summary>
        Private Sub OnPOS_SnimiGrupaPrintCompleted(ByVal state As Object)
            If (Not (Me.POS_SnimiGrupaPrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_SnimiGrupaPrintCompleted(Me, New POS_SnimiGrupaPrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub POS_SnimiGrupaPrintAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            Me.POS_SnimiGrupaPrintAsync(FirmaID, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs only FirmaID and xDT for OnBeginPOS_SnimiGrupaPrint; the two-argument overload
        ''' reaches this with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub POS_SnimiGrupaPrintAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginPOS_SnimiGrupaPrintDelegate Is Nothing) Then
                Me.onBeginPOS_SnimiGrupaPrintDelegate = AddressOf Me.OnBeginPOS_SnimiGrupaPrint
            End If
            If (Me.onEndPOS_SnimiGrupaPrintDelegate Is Nothing) Then
                Me.onEndPOS_SnimiGrupaPrintDelegate = AddressOf Me.OnEndPOS_SnimiGrupaPrint
            End If
            If (Me.onPOS_SnimiGrupaPrintCompletedDelegate Is Nothing) Then
                Me.onPOS_SnimiGrupaPrintCompletedDelegate = AddressOf Me.OnPOS_SnimiGrupaPrintCompleted
            End If
            Me.InvokeAsync(Me.onBeginPOS_SnimiGrupaPrintDelegate, New Object() {FirmaID, xDT}, Me.onEndPOS_SnimiGrupaPrintDelegate, Me.onPOS_SnimiGrupaPrintCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the argument order FirmaID, NoviStol, StariStol, KonobarID,
        ''' Prodavnica, Smjena, Kasa, which puts Kasa last, unlike the other operations here where
        ''' Kasa follows Prodavnica. NoviStol and StariStol are both Integer, so swapping them still
        ''' compiles.
        ''' </summary>
        Public Function POS_PrenosStolova(ByVal FirmaID As String, ByVal NoviStol As Integer, ByVal StariStol As Integer, ByVal KonobarID As String, ByVal Prodavnica As Short, ByVal Smjena As Integer, ByVal Kasa As Short) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_PrenosStolova
            Return MyBase.Channel.POS_PrenosStolova(FirmaID, NoviStol, StariStol, KonobarID, Prodavnica, Smjena, Kasa)
        End Function
        
        ''' <summary>
        ''' Begin half for POS_PrenosStolova; it keeps the same seven-argument order and returns the
        ''' IAsyncResult that the matching End call needs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_PrenosStolova(ByVal FirmaID As String, ByVal NoviStol As Integer, ByVal StariStol As Integer, ByVal KonobarID As String, ByVal Prodavnica As Short, ByVal Smjena As Integer, ByVal Kasa As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_PrenosStolova
            Return MyBase.Channel.BeginPOS_PrenosStolova(FirmaID, NoviStol, StariStol, KonobarID, Prodavnica, Smjena, Kasa, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
