' Lets callers run service operations over a WCF channel, either by blocking calls or through an
' event-based asynchronous pattern, and defines typed result wrappers for calls of a second
' service. Blocking and Begin/End members forward straight to ClientBase.Channel. Each XxxAsync
' overload caches three delegates on first use and hands them to ClientBase.InvokeAsync. The begin
' delegate unpacks a boxed argument array and calls BeginXxx, the end delegate calls EndXxx and
' packs the out values into an Object array, and the completed delegate wraps that array in event
' args and raises XxxCompleted. The order of values in each array is a contract between the side
' that packs it and the side that unpacks it.
Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Begin delegate cached for PlateUpdateOsnovicaVezaAsync. It stays Nothing until the first
        ''' async call on this client instance, and that call and every later one reuse the same
        ''' delegate object.
        ''' </summary>
        Private onBeginPlateUpdateOsnovicaVezaDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Cached end delegate that turns the channel's IAsyncResult into the results array. It is
        ''' assigned lazily, like the begin delegate above.
        ''' </summary>
        Private onEndPlateUpdateOsnovicaVezaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Cached callback that InvokeAsync posts to once the operation ends. It runs on the
        ''' synchronization context captured when the call started, so in a UI application it runs
        ''' on the UI thread.
        ''' </summary>
        Private onPlateUpdateOsnovicaVezaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The same lazily filled trio of begin, end and completed delegates, here for
        ''' PP812_IzvjestajAsync.
        ''' </summary>
        Private onBeginPP812_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndPP812_IzvjestajDelegate As EndOperationDelegate
        
        Private onPP812_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for ImportXLS_DodaciAsync, filled on its first call.
        ''' </summary>
        Private onBeginImportXLS_DodaciDelegate As BeginOperationDelegate
        
        Private onEndImportXLS_DodaciDelegate As EndOperationDelegate
        
        Private onImportXLS_DodaciCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for the first Plate_ExportExcel operation, filled on its first call.
        ''' </summary>
        Private onBeginPlate_ExportExcel_UniCreditDelegate As BeginOperationDelegate
        
        Private onEndPlate_ExportExcel_UniCreditDelegate As EndOperationDelegate
        
        Private onPlate_ExportExcel_UniCreditCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for the second Plate_ExportExcel operation, filled on its first call.
        ''' </summary>
        Private onBeginPlate_ExportExcel_RBBDelegate As BeginOperationDelegate
        
        Private onEndPlate_ExportExcel_RBBDelegate As EndOperationDelegate
        
        Private onPlate_ExportExcel_RBBCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for Elektronski_EPP_XMLAsync, filled on its first call.
        ''' </summary>
        Private onBeginElektronski_EPP_XMLDelegate As BeginOperationDelegate
        
        Private onEndElektronski_EPP_XMLDelegate As EndOperationDelegate
        
        Private onElektronski_EPP_XMLCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised once per completed PlateUpdateOsnovicaVezaAsync call, whether it succeeded,
        ''' failed or was cancelled. Handlers must check Error and Cancelled before reading results.
        ''' </summary>
        Public Event PlateUpdateOsnovicaVezaCompleted As System.EventHandler(Of PlateUpdateOsnovicaVezaCompletedEventArgs)
        
        ''' <summary>
        ''' Raised when a PP812_IzvjestajAsync call ends. The args carry both the returned DataSet
        ''' and the sMessage sent back by the service.
        ''' </summary>
        Public Event PP812_IzvjestajCompleted As System.EventHandler(Of PP812_IzvjestajCompletedEventArgs)
        
        Public Event ImportXLS_DodaciCompleted As System.EventHandler(Of ImportXLS_DodaciCompletedEventArgs)
        
        Public Event Plate_ExportExcel_UniCreditCompleted As System.EventHandler(Of Plate_ExportExcel_UniCreditCompletedEventArgs)
        
        Public Event Plate_ExportExcel_RBBCompleted As System.EventHandler(Of Plate_ExportExcel_RBBCompletedEventArgs)
        
        Public Event Elektronski_EPP_XMLCompleted As System.EventHandler(Of Elektronski_EPP_XMLCompletedEventArgs)
        
        ''' <summary>
        ''' Called by InvokeAsync after the channel signals completion. If
        ''' EndPlateUpdateOsnovicaVeza throws, InvokeAsync catches the exception and reports it as
        ''' the Error of the completed event instead of returning results.
        ''' </summary>
        Private Function OnEndPlateUpdateOsnovicaVeza(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPlateUpdateOsnovicaVeza(result)
            ' The single String reply becomes element 0, the only slot the completed event args
            ' can read for this operation.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPlateUpdateOsnovicaVezaCompleted(ByVal state As Object)
            ' VB gives each event a hidden backing field named after it plus "Event". That field
            ' is Nothing when no handler is attached, and in that case the reply is dropped
            ' without any event args being built.
            If (Not (Me.PlateUpdateOsnovicaVezaCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes its own InvokeAsyncCompletedEventArgs as the posted
                ' state, so this cast matches the object it receives.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Results holds the array built by the end delegate, and it is Nothing when the
                ' call failed. The typed args guard every read with RaiseExceptionIfNecessary.
                RaiseEvent PlateUpdateOsnovicaVezaCompleted(Me, New PlateUpdateOsnovicaVezaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With a Nothing userState the call still runs, but overlapping calls cannot be told apart
        ''' in the Completed handler.
        ''' </summary>
        Public Overloads Sub PlateUpdateOsnovicaVezaAsync(ByVal FirmaID As String, ByVal PLOS_ID As Integer, ByVal Veza As String)
            Me.PlateUpdateOsnovicaVezaAsync(FirmaID, PLOS_ID, Veza, Nothing)
        End Sub
        
        Public Overloads Sub PlateUpdateOsnovicaVezaAsync(ByVal FirmaID As String, ByVal PLOS_ID As Integer, ByVal Veza As String, ByVal userState As Object)
            ' The delegates are built on first use only, so repeated async calls allocate nothing
            ' new for them.
            If (Me.onBeginPlateUpdateOsnovicaVezaDelegate Is Nothing) Then
                Me.onBeginPlateUpdateOsnovicaVezaDelegate = AddressOf Me.OnBeginPlateUpdateOsnovicaVeza
            End If
            If (Me.onEndPlateUpdateOsnovicaVezaDelegate Is Nothing) Then
                Me.onEndPlateUpdateOsnovicaVezaDelegate = AddressOf Me.OnEndPlateUpdateOsnovicaVeza
            End If
            If (Me.onPlateUpdateOsnovicaVezaCompletedDelegate Is Nothing) Then
                Me.onPlateUpdateOsnovicaVezaCompletedDelegate = AddressOf Me.OnPlateUpdateOsnovicaVezaCompleted
            End If
            ' Returns at once. The array order FirmaID, PLOS_ID, Veza must match the indices that
            ' OnBeginPlateUpdateOsnovicaVeza reads back, or the values land in the wrong
            ' parameters or the casts fail.
            MyBase.InvokeAsync(Me.onBeginPlateUpdateOsnovicaVezaDelegate, New Object() {FirmaID, PLOS_ID, Veza}, Me.onEndPlateUpdateOsnovicaVezaDelegate, Me.onPlateUpdateOsnovicaVezaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks the calling thread until the service replies. The ByRef sMessage is overwritten
        ''' with the message value from that reply.
        ''' </summary>
        Public Function PP812_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal GodinaDO As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.PP812_Izvjestaj
            Return MyBase.Channel.PP812_Izvjestaj(FirmaID, GodinaMjesecOd, GodinaMjesecDo, GodinaDO, sMessage)
        End Function
        
        ''' <summary>
        ''' EditorBrowsable Advanced keeps the Begin and End pair out of the default IntelliSense
        ''' list. They still implement ISolreRel, so they cannot be removed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPP812_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal GodinaDO As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPP812_Izvjestaj
            ' Starts the request without blocking. The caller must later pass the returned
            ' IAsyncResult to EndPP812_Izvjestaj to get the DataSet and the message.
            Return MyBase.Channel.BeginPP812_Izvjestaj(FirmaID, GodinaMjesecOd, GodinaMjesecDo, GodinaDO, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPP812_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPP812_Izvjestaj
            ' Completes the call started by BeginPP812_Izvjestaj. A fault reported by the service
            ' surfaces here as an exception rather than in Begin.
            Return MyBase.Channel.EndPP812_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the argument array that PP812_IzvjestajAsync built, by position. For example,
        ''' PP812_IzvjestajAsync("A", 5, 7, 9, "") yields inValues {"A", 5, 7, 9, ""}, so index 1
        ''' gives GodinaMjesecOd = 5 and index 3 gives GodinaDO = 9.
        ''' </summary>
        Private Function OnBeginPP812_Izvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim GodinaMjesecOd As Integer = CType(inValues(1),Integer)
            Dim GodinaMjesecDo As Integer = CType(inValues(2),Integer)
            Dim GodinaDO As Integer = CType(inValues(3),Integer)
            ' The value at index 4 is the message the caller supplied for the request. Any value
            ' the service returns is read in OnEndPP812_Izvjestaj, not from this local.
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginPP812_Izvjestaj(FirmaID, GodinaMjesecOd, GodinaMjesecDo, GodinaDO, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndPP812_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            ' A ByRef argument needs an initialized variable. This gives Nothing for String, and
            ' EndPP812_Izvjestaj then overwrites it with the returned message.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPP812_Izvjestaj(sMessage, result)
            ' sMessage comes first and the return value second. The completed event args classes
            ' in this file read their results array in that layout, as
            ' PrenosElviLinCompletedEventArgs shows.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPP812_IzvjestajCompleted(ByVal state As Object)
            ' With no handler attached, both the DataSet and the message are discarded.
            If (Not (Me.PP812_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' PP812_IzvjestajCompletedEventArgs receives the two-element array built above, or
                ' Nothing together with Error if the End call threw.
                RaiseEvent PP812_IzvjestajCompleted(Me, New PP812_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState. The sMessage parameter here is ByVal, so the returned
        ''' message reaches the caller only through the completed event.
        ''' </summary>
        Public Overloads Sub PP812_IzvjestajAsync(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal GodinaDO As Integer, ByVal sMessage As String)
            Me.PP812_IzvjestajAsync(FirmaID, GodinaMjesecOd, GodinaMjesecDo, GodinaDO, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub PP812_IzvjestajAsync(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal GodinaDO As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPP812_IzvjestajDelegate Is Nothing) Then
                Me.onBeginPP812_IzvjestajDelegate = AddressOf Me.OnBeginPP812_Izvjestaj
            End If
            If (Me.onEndPP812_IzvjestajDelegate Is Nothing) Then
                Me.onEndPP812_IzvjestajDelegate = AddressOf Me.OnEndPP812_Izvjestaj
            End If
            If (Me.onPP812_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onPP812_IzvjestajCompletedDelegate = AddressOf Me.OnPP812_IzvjestajCompleted
            End If
            ' The five values are boxed in the order that OnBeginPP812_Izvjestaj reads them, with
            ' sMessage last at index 4.
            MyBase.InvokeAsync(Me.onBeginPP812_IzvjestajDelegate, New Object() {FirmaID, GodinaMjesecOd, GodinaMjesecDo, GodinaDO, sMessage}, Me.onEndPP812_IzvjestajDelegate, Me.onPP812_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the whole DataSet to the service and blocks until the String reply arrives.
        ''' </summary>
        Public Function ImportXLS_Dodaci(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet) As String Implements LineWin.SolreRel.ISolreRel.ImportXLS_Dodaci
            Return MyBase.Channel.ImportXLS_Dodaci(Firma, ZagID, DS)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportXLS_Dodaci(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginImportXLS_Dodaci
            ' Begins the import without blocking. EndImportXLS_Dodaci must be called with the
            ' returned IAsyncResult to collect the String.
            Return MyBase.Channel.BeginImportXLS_Dodaci(Firma, ZagID, DS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportXLS_Dodaci(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndImportXLS_Dodaci
            Return MyBase.Channel.EndImportXLS_Dodaci(result)
        End Function
        
        ''' <summary>
        ''' Index 2 must hold a DataSet, or a value convertible to one. ImportXLS_DodaciAsync always
        ''' places DS there.
        ''' </summary>
        Private Function OnBeginImportXLS_Dodaci(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginImportXLS_Dodaci(Firma, ZagID, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has no out parameter, so the results array holds only the returned
        ''' String, at index 0.
        ''' </summary>
        Private Function OnEndImportXLS_Dodaci(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndImportXLS_Dodaci(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnImportXLS_DodaciCompleted(ByVal state As Object)
            ' With no handler attached, the String reply is discarded.
            If (Not (Me.ImportXLS_DodaciCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportXLS_DodaciCompleted(Me, New ImportXLS_DodaciCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ImportXLS_DodaciAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet)
            Me.ImportXLS_DodaciAsync(Firma, ZagID, DS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other async entry points. The argument array {Firma,
        ''' ZagID, DS} must stay in the order OnBeginImportXLS_Dodaci reads it.
        ''' </summary>
        Public Overloads Sub ImportXLS_DodaciAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginImportXLS_DodaciDelegate Is Nothing) Then
                Me.onBeginImportXLS_DodaciDelegate = AddressOf Me.OnBeginImportXLS_Dodaci
            End If
            If (Me.onEndImportXLS_DodaciDelegate Is Nothing) Then
                Me.onEndImportXLS_DodaciDelegate = AddressOf Me.OnEndImportXLS_Dodaci
            End If
            If (Me.onImportXLS_DodaciCompletedDelegate Is Nothing) Then
                Me.onImportXLS_DodaciCompletedDelegate = AddressOf Me.OnImportXLS_DodaciCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginImportXLS_DodaciDelegate, New Object() {Firma, ZagID, DS}, Me.onEndImportXLS_DodaciDelegate, Me.onImportXLS_DodaciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service returns a DataSet. sMessage is sent with the request and
        ''' replaced by the value in the reply.
        ''' </summary>
        Public Function Plate_ExportExcel_UniCredit(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.Plate_ExportExcel_UniCredit
            Return MyBase.Channel.Plate_ExportExcel_UniCredit(FirmaID, ZagID, MjestoIsplate, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPlate_ExportExcel_UniCredit(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPlate_ExportExcel_UniCredit
            ' The ByRef sMessage is only forwarded to the channel here. The returned message is
            ' collected by EndPlate_ExportExcel_UniCredit.
            Return MyBase.Channel.BeginPlate_ExportExcel_UniCredit(FirmaID, ZagID, MjestoIsplate, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPlate_ExportExcel_UniCredit(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPlate_ExportExcel_UniCredit
            Return MyBase.Channel.EndPlate_ExportExcel_UniCredit(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the four values by position: FirmaID at 0, ZagID at 1, MjestoIsplate at 2 and
        ''' sMessage at 3, matching Plate_ExportExcel_UniCreditAsync.
        ''' </summary>
        Private Function OnBeginPlate_ExportExcel_UniCredit(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim MjestoIsplate As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPlate_ExportExcel_UniCredit(FirmaID, ZagID, MjestoIsplate, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndPlate_ExportExcel_UniCredit(ByVal result As System.IAsyncResult) As Object()
            ' Initialized to Nothing so that it can be passed ByRef. The End call fills it before
            ' it is stored.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPlate_ExportExcel_UniCredit(sMessage, result)
            ' The message goes first and the DataSet second, the same layout as the PP812
            ' operation.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPlate_ExportExcel_UniCreditCompleted(ByVal state As Object)
            ' With no handler attached, both the message and the DataSet are dropped.
            If (Not (Me.Plate_ExportExcel_UniCreditCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Plate_ExportExcel_UniCreditCompleted(Me, New Plate_ExportExcel_UniCreditCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Plate_ExportExcel_UniCreditAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByVal sMessage As String)
            Me.Plate_ExportExcel_UniCreditAsync(FirmaID, ZagID, MjestoIsplate, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call reuses the cached delegates. Only the boxed argument array and the userState
        ''' differ between calls.
        ''' </summary>
        Public Overloads Sub Plate_ExportExcel_UniCreditAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPlate_ExportExcel_UniCreditDelegate Is Nothing) Then
                Me.onBeginPlate_ExportExcel_UniCreditDelegate = AddressOf Me.OnBeginPlate_ExportExcel_UniCredit
            End If
            If (Me.onEndPlate_ExportExcel_UniCreditDelegate Is Nothing) Then
                Me.onEndPlate_ExportExcel_UniCreditDelegate = AddressOf Me.OnEndPlate_ExportExcel_UniCredit
            End If
            If (Me.onPlate_ExportExcel_UniCreditCompletedDelegate Is Nothing) Then
                Me.onPlate_ExportExcel_UniCreditCompletedDelegate = AddressOf Me.OnPlate_ExportExcel_UniCreditCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPlate_ExportExcel_UniCreditDelegate, New Object() {FirmaID, ZagID, MjestoIsplate, sMessage}, Me.onEndPlate_ExportExcel_UniCreditDelegate, Me.onPlate_ExportExcel_UniCreditCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same signature and flow as the first Plate_ExportExcel operation, but it calls a
        ''' separate service operation on the channel.
        ''' </summary>
        Public Function Plate_ExportExcel_RBB(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.Plate_ExportExcel_RBB
            Return MyBase.Channel.Plate_ExportExcel_RBB(FirmaID, ZagID, MjestoIsplate, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPlate_ExportExcel_RBB(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPlate_ExportExcel_RBB
            ' Starts the request. EndPlate_ExportExcel_RBB must be called with the returned
            ' IAsyncResult to collect the DataSet and the message.
            Return MyBase.Channel.BeginPlate_ExportExcel_RBB(FirmaID, ZagID, MjestoIsplate, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPlate_ExportExcel_RBB(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPlate_ExportExcel_RBB
            Return MyBase.Channel.EndPlate_ExportExcel_RBB(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index order FirmaID, ZagID, MjestoIsplate, sMessage matches the array built in
        ''' Plate_ExportExcel_RBBAsync.
        ''' </summary>
        Private Function OnBeginPlate_ExportExcel_RBB(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim MjestoIsplate As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPlate_ExportExcel_RBB(FirmaID, ZagID, MjestoIsplate, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndPlate_ExportExcel_RBB(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is filled by the End call through ByRef.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPlate_ExportExcel_RBB(sMessage, result)
            ' The message is stored at index 0 and the DataSet at index 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPlate_ExportExcel_RBBCompleted(ByVal state As Object)
            ' With no handler attached, the reply is discarded.
            If (Not (Me.Plate_ExportExcel_RBBCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Plate_ExportExcel_RBBCompleted(Me, New Plate_ExportExcel_RBBCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Plate_ExportExcel_RBBAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByVal sMessage As String)
            Me.Plate_ExportExcel_RBBAsync(FirmaID, ZagID, MjestoIsplate, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array has four entries, and its order is the contract with
        ''' OnBeginPlate_ExportExcel_RBB.
        ''' </summary>
        Public Overloads Sub Plate_ExportExcel_RBBAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPlate_ExportExcel_RBBDelegate Is Nothing) Then
                Me.onBeginPlate_ExportExcel_RBBDelegate = AddressOf Me.OnBeginPlate_ExportExcel_RBB
            End If
            If (Me.onEndPlate_ExportExcel_RBBDelegate Is Nothing) Then
                Me.onEndPlate_ExportExcel_RBBDelegate = AddressOf Me.OnEndPlate_ExportExcel_RBB
            End If
            If (Me.onPlate_ExportExcel_RBBCompletedDelegate Is Nothing) Then
                Me.onPlate_ExportExcel_RBBCompletedDelegate = AddressOf Me.OnPlate_ExportExcel_RBBCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPlate_ExportExcel_RBBDelegate, New Object() {FirmaID, ZagID, MjestoIsplate, sMessage}, Me.onEndPlate_ExportExcel_RBBDelegate, Me.onPlate_ExportExcel_RBBCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this one returns a Byte array rather than a DataSet. The
        ''' month and year values travel as Short.
        ''' </summary>
        Public Function Elektronski_EPP_XML(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.Elektronski_EPP_XML
            Return MyBase.Channel.Elektronski_EPP_XML(FirmaID, MJESEC, GODINA, sMessage)
        End Function
        
        ''' <summary>
        ''' Advanced visibility applies here as well. This is still part of the ISolreRel
        ''' contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginElektronski_EPP_XML(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginElektronski_EPP_XML
            ' Starts the request. The returned IAsyncResult must be handed to
            ' EndElektronski_EPP_XML to get the bytes and the message.
            Return MyBase.Channel.BeginElektronski_EPP_XML(FirmaID, MJESEC, GODINA, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndElektronski_EPP_XML(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndElektronski_EPP_XML
            ' Completes the call and writes the returned message into the ByRef sMessage.
            Return MyBase.Channel.EndElektronski_EPP_XML(sMessage, result)
        End Function
        
        ''' <summary>
        ''' The two Short values were boxed as Short in Elektronski_EPP_XMLAsync, so index 1 and
        ''' index 2 convert back without any change of range.
        ''' </summary>
        Private Function OnBeginElektronski_EPP_XML(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim MJESEC As Short = CType(inValues(1),Short)
            Dim GODINA As Short = CType(inValues(2),Short)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginElektronski_EPP_XML(FirmaID, MJESEC, GODINA, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndElektronski_EPP_XML(ByVal result As System.IAsyncResult) As Object()
            ' Nothing until EndElektronski_EPP_XML assigns the returned message.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Byte() = Me.EndElektronski_EPP_XML(sMessage, result)
            ' The Byte array goes at index 1, so the completed event args must cast that slot to
            ' Byte(), not to DataSet.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnElektronski_EPP_XMLCompleted(ByVal state As Object)
            ' With no handler attached, the byte payload is dropped.
            If (Not (Me.Elektronski_EPP_XMLCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Elektronski_EPP_XMLCompleted(Me, New Elektronski_EPP_XMLCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Elektronski_EPP_XMLAsync(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal sMessage As String)
            Me.Elektronski_EPP_XMLAsync(FirmaID, MJESEC, GODINA, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' MJESEC and GODINA are boxed as Short, in the positions OnBeginElektronski_EPP_XML
        ''' expects.
        ''' </summary>
        Public Overloads Sub Elektronski_EPP_XMLAsync(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginElektronski_EPP_XMLDelegate Is Nothing) Then
                Me.onBeginElektronski_EPP_XMLDelegate = AddressOf Me.OnBeginElektronski_EPP_XML
            End If
            If (Me.onEndElektronski_EPP_XMLDelegate Is Nothing) Then
                Me.onEndElektronski_EPP_XMLDelegate = AddressOf Me.OnEndElektronski_EPP_XML
            End If
            If (Me.onElektronski_EPP_XMLCompletedDelegate Is Nothing) Then
                Me.onElektronski_EPP_XMLCompletedDelegate = AddressOf Me.OnElektronski_EPP_XMLCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginElektronski_EPP_XMLDelegate, New Object() {FirmaID, MJESEC, GODINA, sMessage}, Me.onEndElektronski_EPP_XMLDelegate, Me.onElektronski_EPP_XMLCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace

Namespace CloudPrenos
    
    ''' <summary>
    ''' Typed results for a completed call of another service, whose results array carries a message
    ''' at index 0 and a String result at index 1. DebuggerStepThrough makes the debugger step over
    ''' these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PrenosElviLinCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array built by the end delegate of the matching call. It is Nothing when that call
        ''' failed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Error, cancellation and userState go to AsyncCompletedEventArgs, which implements the
        ''' checks that the properties below rely on.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws a TargetInvocationException wrapping Error if the call failed, or an
                ' InvalidOperationException if it was cancelled. This way results is never indexed
                ' when it may be Nothing.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 holds the message, following the message-first layout of the end
                ' delegates.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds the String return value.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Results for a call that returns only a String and has no message out parameter.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Garrelia_PopravkeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Guarded like the other properties, so reading Result after a failed call throws rather
        ''' than returning Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Alveria_PopravkeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Base construction and array storage are the same as in the two classes above.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The layout is the same as Garrelia_PopravkeCompletedEventArgs, a single String at index
        ''' 0.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' This guard throws before results(0) is touched when the call failed or was
                ' cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
