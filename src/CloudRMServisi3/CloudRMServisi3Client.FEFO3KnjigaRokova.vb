' Exposes the operations of the LineWin.CloudRMServisi3.ICloudRMServisi3 service contract as a WCF
' client built on ClientBase, each offered in three ways. The plain method calls MyBase.Channel
' and blocks. The Begin/End pair forwards to the channel's IAsyncResult pattern. The event-based
' XAsync method packs its arguments into an object array and hands it to ClientBase.InvokeAsync
' together with three cached delegates. InvokeAsync then calls OnBeginX to unpack the array and
' start BeginX, calls OnEndX to collect ByRef outputs and the return value into a result array,
' and calls OnXCompleted to raise the XCompleted event.
Option Strict On
Option Explicit On


Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Called by InvokeAsync with the array built in SQLExport_Procedura_ByteAsync, so indexes
        ''' 0–4 must keep that packing order: FirmaID, Procedura, DSPars, isZip, sMessage. With
        ''' Option Strict On every element needs an explicit CType. A value of the wrong type at an
        ''' index throws during this cast, before any request is sent.
        ''' </summary>
        Private Function OnBeginSQLExport_Procedura_Byte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SQLExport_Procedura_ByteTemp0 As String = CType(inValues(0),String)
            Dim SQLExport_Procedura_ByteTemp1 As String = CType(inValues(1),String)
            Dim SQLExport_Procedura_ByteTemp2 As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            ' The isZip flag arrives boxed. CType unboxes it back to Boolean before it is passed
            ' on to the Begin call.
            Dim SQLExport_Procedura_ByteTemp3 As Boolean = CType(inValues(3),Boolean)
            Dim SQLExport_Procedura_ByteTemp4 As String = CType(inValues(4),String)
            Return Me.BeginSQLExport_Procedura_Byte(SQLExport_Procedura_ByteTemp0, SQLExport_Procedura_ByteTemp1, SQLExport_Procedura_ByteTemp2, SQLExport_Procedura_ByteTemp3, SQLExport_Procedura_ByteTemp4, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes. EndSQLExport_Procedura_Byte fills two ByRef
        ''' outputs, so they are first set to their defaults (False and Nothing) with
        ''' GetDefaultValueForInitialization. They keep those defaults only if the End call does not
        ''' assign them.
        ''' </summary>
        Private Function OnEndSQLExport_Procedura_Byte(ByVal result As System.IAsyncResult) As Object()
            Dim SQLExport_Procedura_ByteTemp7 As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim SQLExport_Procedura_ByteRetVal As Byte() = Me.EndSQLExport_Procedura_Byte(result, SQLExport_Procedura_ByteTemp7, sMessage)
            ' The result array order is: Boolean output at index 0, sMessage at 1, returned Byte()
            ' at 2. SQLExport_Procedura_ByteCompletedEventArgs receives this array unchanged, so
            ' any reordering here shifts what its consumers read at each index.
            Return New Object() {SQLExport_Procedura_ByteTemp7, sMessage, SQLExport_Procedura_ByteRetVal}
        End Function
        
        ''' <summary>
        ''' SQLExport_Procedura_ByteCompletedEvent is the backing field Visual Basic creates for the
        ''' event. When it is Nothing, no handler is attached and the finished call's results and
        ''' any error are dropped without notice.
        ''' </summary>
        Private Sub OnSQLExport_Procedura_ByteCompleted(ByVal state As Object)
            If (Not (Me.SQLExport_Procedura_ByteCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its completion data as a plain Object, so it is cast back to
                ' InvokeAsyncCompletedEventArgs. That gives access to the result array, the error,
                ' the cancel flag and the caller's userState.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                ' Error and Cancelled are carried through unchanged. Handlers must check them
                ' before reading results, because after a failed call the result array was never
                ' filled.
                RaiseEvent SQLExport_Procedura_ByteCompleted(Me, New SQLExport_Procedura_ByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. If several of these calls overlap, a handler cannot tell
        ''' which completion belongs to which call.
        ''' </summary>
        Public Overloads Sub SQLExport_Procedura_ByteAsync(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal isZip As Boolean, ByVal sMessage As String)
            Me.SQLExport_Procedura_ByteAsync(FirmaID, Procedura, DSPars, isZip, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' sMessage is taken ByVal here. The caller's text is only sent, and whatever the service
        ''' returns for it comes back through the event arguments, not into the caller's variable.
        ''' </summary>
        Public Overloads Sub SQLExport_Procedura_ByteAsync(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal isZip As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three delegates is created on first use and then kept in its field.
            ' Later calls reuse the same instances instead of allocating new ones every time.
            If (Me.onBeginSQLExport_Procedura_ByteDelegate Is Nothing) Then
                Me.onBeginSQLExport_Procedura_ByteDelegate = AddressOf Me.OnBeginSQLExport_Procedura_Byte
            End If
            If (Me.onEndSQLExport_Procedura_ByteDelegate Is Nothing) Then
                Me.onEndSQLExport_Procedura_ByteDelegate = AddressOf Me.OnEndSQLExport_Procedura_Byte
            End If
            If (Me.onSQLExport_Procedura_ByteCompletedDelegate Is Nothing) Then
                Me.onSQLExport_Procedura_ByteCompletedDelegate = AddressOf Me.OnSQLExport_Procedura_ByteCompleted
            End If
            ' The argument order given to InvokeAsync is: begin delegate, packed inputs, end
            ' delegate, completion delegate, userState. The five packed values must stay in the
            ' order OnBeginSQLExport_Procedura_Byte reads them.
            MyBase.InvokeAsync(Me.onBeginSQLExport_Procedura_ByteDelegate, New Object() {FirmaID, Procedura, DSPars, isZip, sMessage}, Me.onEndSQLExport_Procedura_ByteDelegate, Me.onSQLExport_Procedura_ByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. The caller's thread waits on MyBase.Channel until the service replies,
        ''' and any communication or fault exception goes straight back to the caller.
        ''' </summary>
        Public Function KreirajPomDok(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Jezik As String) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.KreirajPomDok
            Return MyBase.Channel.KreirajPomDok(FirmaID, ZagID, VD, Jezik)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking and returns an IAsyncResult. That exact object must
        ''' later be passed to EndKreirajPomDok to get the String result. The EditorBrowsable
        ''' Advanced attribute only hides the method from IntelliSense's default view.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKreirajPomDok(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginKreirajPomDok
            Return MyBase.Channel.BeginKreirajPomDok(FirmaID, ZagID, VD, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call started by BeginKreirajPomDok if it is still running, then returns
        ''' the service's String. Any error raised during the call is thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKreirajPomDok(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndKreirajPomDok
            Return MyBase.Channel.EndKreirajPomDok(result)
        End Function
        
        ''' <summary>
        ''' Unpacks in the same order KreirajPomDokAsync packs: FirmaID, ZagID, VD, Jezik. VD is
        ''' packed as a Short, so the CType to Short gets back the same value.
        ''' </summary>
        Private Function OnBeginKreirajPomDok(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim VD As Short = CType(inValues(2),Short)
            Dim Jezik As String = CType(inValues(3),String)
            Return Me.BeginKreirajPomDok(FirmaID, ZagID, VD, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The operation has no ByRef parameters. The result array therefore holds only the
        ''' returned String, at index 0.
        ''' </summary>
        Private Function OnEndKreirajPomDok(ByVal result As System.IAsyncResult) As Object()
            Dim KreirajPomDokRetVal As String = Me.EndKreirajPomDok(result)
            Return New Object() {KreirajPomDokRetVal}
        End Function
        
        ''' <summary>
        ''' Raises KreirajPomDokCompleted only when a handler is attached. The handler receives the
        ''' caller's userState back through e.UserState.
        ''' </summary>
        Private Sub OnKreirajPomDokCompleted(ByVal state As Object)
            If (Not (Me.KreirajPomDokCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent KreirajPomDokCompleted(Me, New KreirajPomDokCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub KreirajPomDokAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Jezik As String)
            Me.KreirajPomDokAsync(FirmaID, ZagID, VD, Jezik, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Lazily fills and caches this operation's begin, end and completion delegates, then
        ''' starts the call through InvokeAsync. KreirajPomDokCompleted is raised when it finishes.
        ''' </summary>
        Public Overloads Sub KreirajPomDokAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Jezik As String, ByVal userState As Object)
            If (Me.onBeginKreirajPomDokDelegate Is Nothing) Then
                Me.onBeginKreirajPomDokDelegate = AddressOf Me.OnBeginKreirajPomDok
            End If
            If (Me.onEndKreirajPomDokDelegate Is Nothing) Then
                Me.onEndKreirajPomDokDelegate = AddressOf Me.OnEndKreirajPomDok
            End If
            If (Me.onKreirajPomDokCompletedDelegate Is Nothing) Then
                Me.onKreirajPomDokCompletedDelegate = AddressOf Me.OnKreirajPomDokCompleted
            End If
            ' The array order FirmaID, ZagID, VD, Jezik is the contract with OnBeginKreirajPomDok,
            ' which reads indexes 0 to 3.
            MyBase.InvokeAsync(Me.onBeginKreirajPomDokDelegate, New Object() {FirmaID, ZagID, VD, Jezik}, Me.onEndKreirajPomDokDelegate, Me.onKreirajPomDokCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking variant with the same shape as KreirajPomDok but without the VD argument. It
        ''' sends FirmaID, ZagID and Jezik and returns the service's String.
        ''' </summary>
        Public Function KreirajPomDokNorm(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.KreirajPomDokNorm
            Return MyBase.Channel.KreirajPomDokNorm(FirmaID, ZagID, Jezik)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns at once. The IAsyncResult it returns is the token
        ''' EndKreirajPomDokNorm needs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKreirajPomDokNorm(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginKreirajPomDokNorm
            Return MyBase.Channel.BeginKreirajPomDokNorm(FirmaID, ZagID, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginKreirajPomDokNorm: it waits if needed, returns the
        ''' String, or throws the error the call produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKreirajPomDokNorm(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndKreirajPomDokNorm
            Return MyBase.Channel.EndKreirajPomDokNorm(result)
        End Function
        
        ''' <summary>
        ''' Three inputs, read at indexes 0 to 2 in the order KreirajPomDokNormAsync packs them.
        ''' ZagID is unboxed back to Integer.
        ''' </summary>
        Private Function OnBeginKreirajPomDokNorm(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Jezik As String = CType(inValues(2),String)
            Return Me.BeginKreirajPomDokNorm(FirmaID, ZagID, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only the returned String is placed in the result array, at index 0.
        ''' </summary>
        Private Function OnEndKreirajPomDokNorm(ByVal result As System.IAsyncResult) As Object()
            Dim KreirajPomDokNormRetVal As String = Me.EndKreirajPomDokNorm(result)
            Return New Object() {KreirajPomDokNormRetVal}
        End Function
        
        ''' <summary>
        ''' Converts InvokeAsync's completion state into KreirajPomDokNormCompletedEventArgs. This
        ''' happens only when someone has subscribed to KreirajPomDokNormCompleted.
        ''' </summary>
        Private Sub OnKreirajPomDokNormCompleted(ByVal state As Object)
            If (Not (Me.KreirajPomDokNormCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent KreirajPomDokNormCompleted(Me, New KreirajPomDokNormCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same call with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub KreirajPomDokNormAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String)
            Me.KreirajPomDokNormAsync(FirmaID, ZagID, Jezik, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The three delegate fields are checked one by one. Each is filled on the first call and
        ''' reused by every later call on this client instance.
        ''' </summary>
        Public Overloads Sub KreirajPomDokNormAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal userState As Object)
            If (Me.onBeginKreirajPomDokNormDelegate Is Nothing) Then
                Me.onBeginKreirajPomDokNormDelegate = AddressOf Me.OnBeginKreirajPomDokNorm
            End If
            If (Me.onEndKreirajPomDokNormDelegate Is Nothing) Then
                Me.onEndKreirajPomDokNormDelegate = AddressOf Me.OnEndKreirajPomDokNorm
            End If
            If (Me.onKreirajPomDokNormCompletedDelegate Is Nothing) Then
                Me.onKreirajPomDokNormCompletedDelegate = AddressOf Me.OnKreirajPomDokNormCompleted
            End If
            ' Packs FirmaID, ZagID, Jezik in the order OnBeginKreirajPomDokNorm expects.
            MyBase.InvokeAsync(Me.onBeginKreirajPomDokNormDelegate, New Object() {FirmaID, ZagID, Jezik}, Me.onEndKreirajPomDokNormDelegate, Me.onKreirajPomDokNormCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' All four arguments are Strings. Swapping malaSifra, velikaSifra or barKod compiles
        ''' without warning and simply sends the values in the wrong slots, so keep the argument
        ''' order exactly aligned with the contract.
        ''' </summary>
        Public Function FEFO3_SnimiNoviArtikal(ByVal FirmaID As String, ByVal malaSifra As String, ByVal velikaSifra As String, ByVal barKod As String) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.FEFO3_SnimiNoviArtikal
            Return MyBase.Channel.FEFO3_SnimiNoviArtikal(FirmaID, malaSifra, velikaSifra, barKod)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. Completion is signalled through callback, and the
        ''' String result is obtained by passing the IAsyncResult to EndFEFO3_SnimiNoviArtikal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFEFO3_SnimiNoviArtikal(ByVal FirmaID As String, ByVal malaSifra As String, ByVal velikaSifra As String, ByVal barKod As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFEFO3_SnimiNoviArtikal
            Return MyBase.Channel.BeginFEFO3_SnimiNoviArtikal(FirmaID, malaSifra, velikaSifra, barKod, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String the service produced for the call started by
        ''' BeginFEFO3_SnimiNoviArtikal, waiting if it has not finished yet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFEFO3_SnimiNoviArtikal(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFEFO3_SnimiNoviArtikal
            Return MyBase.Channel.EndFEFO3_SnimiNoviArtikal(result)
        End Function
        
        ''' <summary>
        ''' Because every element is a String, a mismatch between this unpacking and the packing in
        ''' FEFO3_SnimiNoviArtikalAsync would throw no cast error. It would only send the values to
        ''' the wrong parameters.
        ''' </summary>
        Private Function OnBeginFEFO3_SnimiNoviArtikal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim malaSifra As String = CType(inValues(1),String)
            Dim velikaSifra As String = CType(inValues(2),String)
            Dim barKod As String = CType(inValues(3),String)
            Return Me.BeginFEFO3_SnimiNoviArtikal(FirmaID, malaSifra, velikaSifra, barKod, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single String return value goes to index 0 of the result array.
        ''' </summary>
        Private Function OnEndFEFO3_SnimiNoviArtikal(ByVal result As System.IAsyncResult) As Object()
            Dim FEFO3_SnimiNoviArtikalRetVal As String = Me.EndFEFO3_SnimiNoviArtikal(result)
            Return New Object() {FEFO3_SnimiNoviArtikalRetVal}
        End Function
        
        ''' <summary>
        ''' Forwards the completion to FEFO3_SnimiNoviArtikalCompleted handlers, if any are
        ''' attached. Error and Cancelled are passed along unchanged.
        ''' </summary>
        Private Sub OnFEFO3_SnimiNoviArtikalCompleted(ByVal state As Object)
            If (Not (Me.FEFO3_SnimiNoviArtikalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent FEFO3_SnimiNoviArtikalCompleted(Me, New FEFO3_SnimiNoviArtikalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same call with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub FEFO3_SnimiNoviArtikalAsync(ByVal FirmaID As String, ByVal malaSifra As String, ByVal velikaSifra As String, ByVal barKod As String)
            Me.FEFO3_SnimiNoviArtikalAsync(FirmaID, malaSifra, velikaSifra, barKod, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, then hands InvokeAsync the four strings in the order
        ''' FirmaID, malaSifra, velikaSifra, barKod.
        ''' </summary>
        Public Overloads Sub FEFO3_SnimiNoviArtikalAsync(ByVal FirmaID As String, ByVal malaSifra As String, ByVal velikaSifra As String, ByVal barKod As String, ByVal userState As Object)
            If (Me.onBeginFEFO3_SnimiNoviArtikalDelegate Is Nothing) Then
                Me.onBeginFEFO3_SnimiNoviArtikalDelegate = AddressOf Me.OnBeginFEFO3_SnimiNoviArtikal
            End If
            If (Me.onEndFEFO3_SnimiNoviArtikalDelegate Is Nothing) Then
                Me.onEndFEFO3_SnimiNoviArtikalDelegate = AddressOf Me.OnEndFEFO3_SnimiNoviArtikal
            End If
            If (Me.onFEFO3_SnimiNoviArtikalCompletedDelegate Is Nothing) Then
                Me.onFEFO3_SnimiNoviArtikalCompletedDelegate = AddressOf Me.OnFEFO3_SnimiNoviArtikalCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFEFO3_SnimiNoviArtikalDelegate, New Object() {FirmaID, malaSifra, velikaSifra, barKod}, Me.onEndFEFO3_SnimiNoviArtikalDelegate, Me.onFEFO3_SnimiNoviArtikalCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef. Its current value is sent with the request and, after the call, holds
        ''' the text the service returned. The DataSet is the method's return value.
        ''' </summary>
        Public Function FEFO3_StanjeArtikla(ByVal FirmaID As String, ByVal malaSifra As String, ByVal SkladID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.FEFO3_StanjeArtikla
            Return MyBase.Channel.FEFO3_StanjeArtikla(FirmaID, malaSifra, SkladID, sMessage)
        End Function
        
        ''' <summary>
        ''' Even though sMessage is ByRef here, the value the service returns does not arrive
        ''' through this parameter. It arrives through the ByRef sMessage of EndFEFO3_StanjeArtikla.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFEFO3_StanjeArtikla(ByVal FirmaID As String, ByVal malaSifra As String, ByVal SkladID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFEFO3_StanjeArtikla
            Return MyBase.Channel.BeginFEFO3_StanjeArtikla(FirmaID, malaSifra, SkladID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes before the IAsyncResult. After this returns, sMessage holds the service's
        ''' message and the DataSet is the result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFEFO3_StanjeArtikla(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFEFO3_StanjeArtikla
            Return MyBase.Channel.EndFEFO3_StanjeArtikla(sMessage, result)
        End Function
        
        ''' <summary>
        ''' sMessage is read from index 3 and sent as input only. Any value written back into this
        ''' local is discarded, and the service's reply text is collected in
        ''' OnEndFEFO3_StanjeArtikla instead.
        ''' </summary>
        Private Function OnBeginFEFO3_StanjeArtikla(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim malaSifra As String = CType(inValues(1),String)
            Dim SkladID As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginFEFO3_StanjeArtikla(FirmaID, malaSifra, SkladID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is filled by EndFEFO3_StanjeArtikla. The result array
        ''' holds sMessage at index 0 and the DataSet at index 1.
        ''' </summary>
        Private Function OnEndFEFO3_StanjeArtikla(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim FEFO3_StanjeArtiklaRetVal As System.Data.DataSet = Me.EndFEFO3_StanjeArtikla(sMessage, result)
            Return New Object() {sMessage, FEFO3_StanjeArtiklaRetVal}
        End Function
        
        ''' <summary>
        ''' Raises FEFO3_StanjeArtiklaCompleted with the two-element result array, but only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnFEFO3_StanjeArtiklaCompleted(ByVal state As Object)
            If (Not (Me.FEFO3_StanjeArtiklaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent FEFO3_StanjeArtiklaCompleted(Me, New FEFO3_StanjeArtiklaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same call with userState set to Nothing. sMessage is passed ByVal, so the caller's
        ''' variable is never updated.
        ''' </summary>
        Public Overloads Sub FEFO3_StanjeArtiklaAsync(ByVal FirmaID As String, ByVal malaSifra As String, ByVal SkladID As Integer, ByVal sMessage As String)
            Me.FEFO3_StanjeArtiklaAsync(FirmaID, malaSifra, SkladID, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates, then starts the call. The four inputs are packed at indexes
        ''' 0 to 3 as OnBeginFEFO3_StanjeArtikla reads them.
        ''' </summary>
        Public Overloads Sub FEFO3_StanjeArtiklaAsync(ByVal FirmaID As String, ByVal malaSifra As String, ByVal SkladID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFEFO3_StanjeArtiklaDelegate Is Nothing) Then
                Me.onBeginFEFO3_StanjeArtiklaDelegate = AddressOf Me.OnBeginFEFO3_StanjeArtikla
            End If
            If (Me.onEndFEFO3_StanjeArtiklaDelegate Is Nothing) Then
                Me.onEndFEFO3_StanjeArtiklaDelegate = AddressOf Me.OnEndFEFO3_StanjeArtikla
            End If
            If (Me.onFEFO3_StanjeArtiklaCompletedDelegate Is Nothing) Then
                Me.onFEFO3_StanjeArtiklaCompletedDelegate = AddressOf Me.OnFEFO3_StanjeArtiklaCompleted
            End If
            ' SkladID is boxed here and unboxed back to Integer at index 2 of the begin handler.
            MyBase.InvokeAsync(Me.onBeginFEFO3_StanjeArtiklaDelegate, New Object() {FirmaID, malaSifra, SkladID, sMessage}, Me.onEndFEFO3_StanjeArtiklaDelegate, Me.onFEFO3_StanjeArtiklaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID and ZagID and returns the service's String.
        ''' </summary>
        Public Function FEFO3_Fakture(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.FEFO3_Fakture
            Return MyBase.Channel.FEFO3_Fakture(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns an IAsyncResult. That object must be passed to
        ''' EndFEFO3_Fakture to get the result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFEFO3_Fakture(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFEFO3_Fakture
            Return MyBase.Channel.BeginFEFO3_Fakture(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the String of the call started by BeginFEFO3_Fakture, and rethrows
        ''' any failure from it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFEFO3_Fakture(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFEFO3_Fakture
            Return MyBase.Channel.EndFEFO3_Fakture(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and ZagID from index 1, matching the array built in
        ''' FEFO3_FaktureAsync.
        ''' </summary>
        Private Function OnBeginFEFO3_Fakture(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginFEFO3_Fakture(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' There are no ByRef outputs, so the result array holds only the returned String, at index
        ''' 0.
        ''' </summary>
        Private Function OnEndFEFO3_Fakture(ByVal result As System.IAsyncResult) As Object()
            Dim FEFO3_FaktureRetVal As String = Me.EndFEFO3_Fakture(result)
            Return New Object() {FEFO3_FaktureRetVal}
        End Function
        
        ''' <summary>
        ''' If no handler is attached to FEFO3_FaktureCompleted, the completion is ignored.
        ''' </summary>
        Private Sub OnFEFO3_FaktureCompleted(ByVal state As Object)
            If (Not (Me.FEFO3_FaktureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent FEFO3_FaktureCompleted(Me, New FEFO3_FaktureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same call with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub FEFO3_FaktureAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.FEFO3_FaktureAsync(FirmaID, ZagID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Creates each delegate only when its field is still Nothing, then starts the call through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub FEFO3_FaktureAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginFEFO3_FaktureDelegate Is Nothing) Then
                Me.onBeginFEFO3_FaktureDelegate = AddressOf Me.OnBeginFEFO3_Fakture
            End If
            If (Me.onEndFEFO3_FaktureDelegate Is Nothing) Then
                Me.onEndFEFO3_FaktureDelegate = AddressOf Me.OnEndFEFO3_Fakture
            End If
            If (Me.onFEFO3_FaktureCompletedDelegate Is Nothing) Then
                Me.onFEFO3_FaktureCompletedDelegate = AddressOf Me.OnFEFO3_FaktureCompleted
            End If
            ' The two-element array {FirmaID, ZagID} is the exact layout OnBeginFEFO3_Fakture
            ' expects.
            MyBase.InvokeAsync(Me.onBeginFEFO3_FaktureDelegate, New Object() {FirmaID, ZagID}, Me.onEndFEFO3_FaktureDelegate, Me.onFEFO3_FaktureCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends FirmaID and Jezik and returns a DataSet. sMessage is ByRef, so after the call it
        ''' holds whatever text the service returned for it.
        ''' </summary>
        Public Function FEFO3_KnjigaRokova_PopulateGrid(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.FEFO3_KnjigaRokova_PopulateGrid
            Return MyBase.Channel.FEFO3_KnjigaRokova_PopulateGrid(FirmaID, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call. The updated sMessage is delivered later through
        ''' EndFEFO3_KnjigaRokova_PopulateGrid, not through this ByRef parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFEFO3_KnjigaRokova_PopulateGrid(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFEFO3_KnjigaRokova_PopulateGrid
            Return MyBase.Channel.BeginFEFO3_KnjigaRokova_PopulateGrid(FirmaID, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage is listed before the IAsyncResult. On return it carries the service's text, and
        ''' the method returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFEFO3_KnjigaRokova_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFEFO3_KnjigaRokova_PopulateGrid
            Return MyBase.Channel.EndFEFO3_KnjigaRokova_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, Jezik and sMessage from indexes 0 to 2. Any value written back into the
        ''' local sMessage is not kept.
        ''' </summary>
        Private Function OnBeginFEFO3_KnjigaRokova_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginFEFO3_KnjigaRokova_PopulateGrid(FirmaID, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage is filled by the End call from its default. The result array is {sMessage,
        ''' DataSet}, in that order.
        ''' </summary>
        Private Function OnEndFEFO3_KnjigaRokova_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim FEFO3_KnjigaRokova_PopulateGridRetVal As System.Data.DataSet = Me.EndFEFO3_KnjigaRokova_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, FEFO3_KnjigaRokova_PopulateGridRetVal}
        End Function
        
        ''' <summary>
        ''' Wraps InvokeAsync's completion data in FEFO3_KnjigaRokova_PopulateGridCompletedEventArgs
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnFEFO3_KnjigaRokova_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.FEFO3_KnjigaRokova_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent FEFO3_KnjigaRokova_PopulateGridCompleted(Me, New FEFO3_KnjigaRokova_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same call with userState set to Nothing. The ByVal sMessage is sent as input only.
        ''' </summary>
        Public Overloads Sub FEFO3_KnjigaRokova_PopulateGridAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal sMessage As String)
            Me.FEFO3_KnjigaRokova_PopulateGridAsync(FirmaID, Jezik, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates, then starts the asynchronous call with inputs packed in the
        ''' order the begin handler reads them.
        ''' </summary>
        Public Overloads Sub FEFO3_KnjigaRokova_PopulateGridAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFEFO3_KnjigaRokova_PopulateGridDelegate Is Nothing) Then
                Me.onBeginFEFO3_KnjigaRokova_PopulateGridDelegate = AddressOf Me.OnBeginFEFO3_KnjigaRokova_PopulateGrid
            End If
            If (Me.onEndFEFO3_KnjigaRokova_PopulateGridDelegate Is Nothing) Then
                Me.onEndFEFO3_KnjigaRokova_PopulateGridDelegate = AddressOf Me.OnEndFEFO3_KnjigaRokova_PopulateGrid
            End If
            If (Me.onFEFO3_KnjigaRokova_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onFEFO3_KnjigaRokova_PopulateGridCompletedDelegate = AddressOf Me.OnFEFO3_KnjigaRokova_PopulateGridCompleted
            End If
            ' The inputs are packed in the order FirmaID, Jezik, sMessage.
            MyBase.InvokeAsync(Me.onBeginFEFO3_KnjigaRokova_PopulateGridDelegate, New Object() {FirmaID, Jezik, sMessage}, Me.onEndFEFO3_KnjigaRokova_PopulateGridDelegate, Me.onFEFO3_KnjigaRokova_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same as FEFO3_KnjigaRokova_PopulateGrid but with an added Integer Godina before
        ''' sMessage. After the call, sMessage holds the text the service returned.
        ''' </summary>
        Public Function FEFO3_KnjigaRokova_PopulateGrid_MaleSifre(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.FEFO3_KnjigaRokova_PopulateGrid_MaleSifre
            Return MyBase.Channel.FEFO3_KnjigaRokova_PopulateGrid_MaleSifre(FirmaID, Jezik, Godina, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call. The service's sMessage comes back only through the ByRef parameter of
        ''' EndFEFO3_KnjigaRokova_PopulateGrid_MaleSifre.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFEFO3_KnjigaRokova_PopulateGrid_MaleSifre(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFEFO3_KnjigaRokova_PopulateGrid_MaleSifre
            Return MyBase.Channel.BeginFEFO3_KnjigaRokova_PopulateGrid_MaleSifre(FirmaID, Jezik, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and writes the service's text into sMessage. The returned DataSet is
        ''' the result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFEFO3_KnjigaRokova_PopulateGrid_MaleSifre(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFEFO3_KnjigaRokova_PopulateGrid_MaleSifre
            Return MyBase.Channel.EndFEFO3_KnjigaRokova_PopulateGrid_MaleSifre(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Four inputs, with Godina unboxed back to Integer at index 2. The index order must match
        ''' whatever array is passed to InvokeAsync for this operation.
        ''' </summary>
        Private Function OnBeginFEFO3_KnjigaRokova_PopulateGrid_MaleSifre(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim Godina As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginFEFO3_KnjigaRokova_PopulateGrid_MaleSifre(FirmaID, Jezik, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects sMessage and the DataSet into a two-element array, with sMessage at index 0.
        ''' </summary>
        Private Function OnEndFEFO3_KnjigaRokova_PopulateGrid_MaleSifre(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim FEFO3_KnjigaRokova_PopulateGrid_MaleSifreRetVal As System.Data.DataSet = Me.EndFEFO3_KnjigaRokova_PopulateGrid_MaleSifre(sMessage, result)
            Return New Object() {sMessage, FEFO3_KnjigaRokova_PopulateGrid_MaleSifreRetVal}
        End Function
        
        ''' <summary>
        ''' Raises FEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompleted with the packed results, but
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnFEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompleted(ByVal state As Object)
            If (Not (Me.FEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent FEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompleted(Me, New FEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delegates to the five-argument overload with Nothing as userState, which leaves
        ''' overlapping calls indistinguishable in the completion handler.
        ''' </summary>
        Public Overloads Sub FEFO3_KnjigaRokova_PopulateGrid_MaleSifreAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Integer, ByVal sMessage As String)
            Me.FEFO3_KnjigaRokova_PopulateGrid_MaleSifreAsync(FirmaID, Jezik, Godina, sMessage, CType(Nothing,Object))
        End Sub
        
    End Class
    
End Namespace
