' Forwards operations of the CloudGK service contract to the channel that ClientBase owns,
' offering each one in up to three call styles. Where there is a blocking method, it waits on the
' channel call. The Begin/End pair passes the channel's IAsyncResult pattern through unchanged.
' The XxxAsync overloads use the event-based style: ClientBase.InvokeAsync calls an OnBegin
' adapter that unpacks a boxed argument array, then an OnEnd adapter that packs the reply into an
' Object array, then an OnCompleted handler that wraps the reply in typed event args and raises
' the matching Completed event. Elektronski_KUFKIF has only the Begin/End and event-based forms
' here. Adapter delegates are created lazily and cached per instance, so for each operation the
' packing order, unpacking indexes and result order must stay in step.
Option Strict On
Option Explicit On


Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Starts the operation on the channel and returns at once with an IAsyncResult, which must
        ''' later be passed to EndElektronski_KUFKIF. xStr and sMessage are ByRef here too, but the
        ''' values the caller reads back come through the ByRef parameters of the End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginElektronski_KUFKIF(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Datum As Date, ByVal RBR As String, ByVal Vrsta As Integer, ByVal DrzavaMojaFirma As Integer, ByVal ResetRBR As Boolean, ByRef xStr As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginElektronski_KUFKIF
            ' Forwards straight to the channel; nothing is checked or changed on this side, so a
            ' null FirmaID or RBR goes to the service as is.
            Return MyBase.Channel.BeginElektronski_KUFKIF(FirmaID, Mjesec, Godina, Datum, RBR, Vrsta, DrzavaMojaFirma, ResetRBR, xStr, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginElektronski_KUFKIF. If the reply has not arrived yet it
        ''' waits, then writes the returned xStr and sMessage into the caller's variables and
        ''' returns the byte array. A fault from the service is thrown here, not at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndElektronski_KUFKIF(ByRef xStr As String, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudGK.ICloudGK.EndElektronski_KUFKIF
            ' The IAsyncResult must be the one returned by the matching Begin on this same client;
            ' one from another operation cannot be ended here.
            Return MyBase.Channel.EndElektronski_KUFKIF(xStr, sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin adapter run by InvokeAsync. It unpacks the boxed arguments in the order
        ''' Elektronski_KUFKIFAsync packed them: FirmaID at 0 through sMessage at 9. If either side
        ''' is reordered, CType may throw InvalidCastException, or two values of the same type, such
        ''' as FirmaID and RBR, may be swapped without any error.
        ''' </summary>
        Private Function OnBeginElektronski_KUFKIF(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Mjesec As Integer = CType(inValues(1),Integer)
            Dim Godina As Integer = CType(inValues(2),Integer)
            ' The Date arrives boxed, so CType only unboxes it; no time zone or format conversion
            ' happens on this side.
            Dim Datum As Date = CType(inValues(3),Date)
            Dim RBR As String = CType(inValues(4),String)
            Dim Vrsta As Integer = CType(inValues(5),Integer)
            Dim DrzavaMojaFirma As Integer = CType(inValues(6),Integer)
            ' Index 7 must hold the boxed ResetRBR Boolean; an Integer at this index would be
            ' converted by CType, with zero giving False and any other value True.
            Dim ResetRBR As Boolean = CType(inValues(7),Boolean)
            ' xStr and sMessage are locals of this adapter. Whatever BeginElektronski_KUFKIF
            ' writes through its ByRef parameters stays in these variables and is dropped on
            ' return; the reply values are collected in OnEndElektronski_KUFKIF instead.
            Dim xStr As String = CType(inValues(8),String)
            Dim sMessage As String = CType(inValues(9),String)
            Return Me.BeginElektronski_KUFKIF(FirmaID, Mjesec, Godina, Datum, RBR, Vrsta, DrzavaMojaFirma, ResetRBR, xStr, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter. InvokeAsync calls it once the channel signals completion, and the array it
        ''' returns becomes e.Results in OnElektronski_KUFKIFCompleted. If End throws, ClientBase
        ''' stores the exception in e.Error instead.
        ''' </summary>
        Private Function OnEndElektronski_KUFKIF(ByVal result As System.IAsyncResult) As Object()
            ' Both strings start as Nothing, the String default, and are filled only by
            ' EndElektronski_KUFKIF through its ByRef parameters.
            Dim xStr As String = Me.GetDefaultValueForInitialization(Of String)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Byte() = Me.EndElektronski_KUFKIF(xStr, sMessage, result)
            ' Results order: xStr at index 0, sMessage at 1 and the returned byte array at 2.
            ' Anything that reads e.Results for this operation depends on these positions.
            Return New Object() {xStr, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' ClientBase posts this handler through the synchronization context captured when
        ''' InvokeAsync was called, so a call started on a UI thread raises its event back on that
        ''' thread.
        ''' </summary>
        Private Sub OnElektronski_KUFKIFCompleted(ByVal state As Object)
            ' Elektronski_KUFKIFCompletedEvent is the hidden backing field that VB generates for
            ' the event. It is Nothing when no handler is attached, and in that case the reply is
            ' discarded without building event args.
            If (Not (Me.Elektronski_KUFKIFCompletedEvent) Is Nothing) Then
                ' State is the InvokeAsyncCompletedEventArgs that ClientBase builds, carrying
                ' Results from the End adapter, or Error if Begin or End threw, plus Cancelled and
                ' the caller's UserState.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' The four values are copied into the operation-specific args type, so handlers
                ' get typed access instead of the raw Object array.
                RaiseEvent Elektronski_KUFKIFCompleted(Me, New Elektronski_KUFKIFCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState; handlers then see a Nothing
        ''' UserState and cannot use it to tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub Elektronski_KUFKIFAsync(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Datum As Date, ByVal RBR As String, ByVal Vrsta As Integer, ByVal DrzavaMojaFirma As Integer, ByVal ResetRBR As Boolean, ByVal xStr As String, ByVal sMessage As String)
            Me.Elektronski_KUFKIFAsync(FirmaID, Mjesec, Godina, Datum, RBR, Vrsta, DrzavaMojaFirma, ResetRBR, xStr, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. It returns immediately and reports the outcome only through the
        ''' Elektronski_KUFKIFCompleted event. Its ten arguments are boxed into one Object array
        ''' whose order OnBeginElektronski_KUFKIF relies on.
        ''' </summary>
        Public Overloads Sub Elektronski_KUFKIFAsync(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Datum As Date, ByVal RBR As String, ByVal Vrsta As Integer, ByVal DrzavaMojaFirma As Integer, ByVal ResetRBR As Boolean, ByVal xStr As String, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three adapter delegates is created on first use and kept in a field of
            ' this instance, so later calls reuse it instead of allocating a new one.
            If (Me.onBeginElektronski_KUFKIFDelegate Is Nothing) Then
                Me.onBeginElektronski_KUFKIFDelegate = AddressOf Me.OnBeginElektronski_KUFKIF
            End If
            If (Me.onEndElektronski_KUFKIFDelegate Is Nothing) Then
                Me.onEndElektronski_KUFKIFDelegate = AddressOf Me.OnEndElektronski_KUFKIF
            End If
            If (Me.onElektronski_KUFKIFCompletedDelegate Is Nothing) Then
                Me.onElektronski_KUFKIFCompletedDelegate = AddressOf Me.OnElektronski_KUFKIFCompleted
            End If
            ' InvokeAsync runs the Begin adapter, then the End adapter, then the Completed
            ' handler, passing userState through unchanged to the event args.
            MyBase.InvokeAsync(Me.onBeginElektronski_KUFKIFDelegate, New Object() {FirmaID, Mjesec, Godina, Datum, RBR, Vrsta, DrzavaMojaFirma, ResetRBR, xStr, sMessage}, Me.onEndElektronski_KUFKIFDelegate, Me.onElektronski_KUFKIFCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID and waits for the DataSet the service returns. On a UI
        ''' thread, that thread is held for the whole round trip.
        ''' </summary>
        Public Function PopulateGridPlociceSQL(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGridPlociceSQL
            Return MyBase.Channel.PopulateGridPlociceSQL(FirmaID)
        End Function
        
        ''' <summary>
        ''' Begin half of the IAsyncResult pair; the callback and asyncState go to the channel
        ''' untouched and come back through the IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridPlociceSQL(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGridPlociceSQL
            Return MyBase.Channel.BeginPopulateGridPlociceSQL(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet for a call started by BeginPopulateGridPlociceSQL; any service fault
        ''' surfaces here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridPlociceSQL(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGridPlociceSQL
            Return MyBase.Channel.EndPopulateGridPlociceSQL(result)
        End Function
        
        ''' <summary>
        ''' Single-argument unpack: inValues(0) is the FirmaID boxed by PopulateGridPlociceSQLAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridPlociceSQL(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginPopulateGridPlociceSQL(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet in a one-element array, so it reaches the completed handler as
        ''' e.Results(0).
        ''' </summary>
        Private Function OnEndPopulateGridPlociceSQL(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridPlociceSQL(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The event args are built only when at least one handler is attached to
        ''' PopulateGridPlociceSQLCompleted.
        ''' </summary>
        Private Sub OnPopulateGridPlociceSQLCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridPlociceSQLCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridPlociceSQLCompleted(Me, New PopulateGridPlociceSQLCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delegates to the full overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub PopulateGridPlociceSQLAsync(ByVal FirmaID As String)
            Me.PopulateGridPlociceSQLAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the DataSet, or the error, is delivered later through
        ''' PopulateGridPlociceSQLCompleted.
        ''' </summary>
        Public Overloads Sub PopulateGridPlociceSQLAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' Lazy creation means only the first call on this client allocates the three delegates
            ' for this operation.
            If (Me.onBeginPopulateGridPlociceSQLDelegate Is Nothing) Then
                Me.onBeginPopulateGridPlociceSQLDelegate = AddressOf Me.OnBeginPopulateGridPlociceSQL
            End If
            If (Me.onEndPopulateGridPlociceSQLDelegate Is Nothing) Then
                Me.onEndPopulateGridPlociceSQLDelegate = AddressOf Me.OnEndPopulateGridPlociceSQL
            End If
            If (Me.onPopulateGridPlociceSQLCompletedDelegate Is Nothing) Then
                Me.onPopulateGridPlociceSQLCompletedDelegate = AddressOf Me.OnPopulateGridPlociceSQLCompleted
            End If
            ' Argument array with one element, matching the single index that
            ' OnBeginPopulateGridPlociceSQL reads.
            MyBase.InvokeAsync(Me.onBeginPopulateGridPlociceSQLDelegate, New Object() {FirmaID}, Me.onEndPopulateGridPlociceSQLDelegate, Me.onPopulateGridPlociceSQLCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that passes FirmaID, Partner and the isKupci flag unchanged and returns
        ''' the service's String reply.
        ''' </summary>
        Public Function GK_Rucno_Auto(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean) As String Implements LineWin.CloudGK.ICloudGK.GK_Rucno_Auto
            Return MyBase.Channel.GK_Rucno_Auto(FirmaID, Partner, isKupci)
        End Function
        
        ''' <summary>
        ''' Begin form of GK_Rucno_Auto; it must be paired with EndGK_Rucno_Auto on the same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_Rucno_Auto(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_Rucno_Auto
            Return MyBase.Channel.BeginGK_Rucno_Auto(FirmaID, Partner, isKupci, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply if needed and returns the String the service sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_Rucno_Auto(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGK_Rucno_Auto
            Return MyBase.Channel.EndGK_Rucno_Auto(result)
        End Function
        
        ''' <summary>
        ''' Unpacks three values; index 2 is unboxed to Boolean, where GK_Rucno_AutoAsync placed
        ''' isKupci.
        ''' </summary>
        Private Function OnBeginGK_Rucno_Auto(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Partner As String = CType(inValues(1),String)
            Dim isKupci As Boolean = CType(inValues(2),Boolean)
            Return Me.BeginGK_Rucno_Auto(FirmaID, Partner, isKupci, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array: the reply String at index 0.
        ''' </summary>
        Private Function OnEndGK_Rucno_Auto(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGK_Rucno_Auto(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Nothing is raised when GK_Rucno_AutoCompleted has no subscribers.
        ''' </summary>
        Private Sub OnGK_Rucno_AutoCompleted(ByVal state As Object)
            If (Not (Me.GK_Rucno_AutoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GK_Rucno_AutoCompleted(Me, New GK_Rucno_AutoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub GK_Rucno_AutoAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean)
            Me.GK_Rucno_AutoAsync(FirmaID, Partner, isKupci, Nothing)
        End Sub
        
        ''' <summary>
        ''' Boxes FirmaID, Partner and isKupci in that order; a call with True for isKupci arrives
        ''' in OnBeginGK_Rucno_Auto as True at index 2.
        ''' </summary>
        Public Overloads Sub GK_Rucno_AutoAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal isKupci As Boolean, ByVal userState As Object)
            If (Me.onBeginGK_Rucno_AutoDelegate Is Nothing) Then
                Me.onBeginGK_Rucno_AutoDelegate = AddressOf Me.OnBeginGK_Rucno_Auto
            End If
            If (Me.onEndGK_Rucno_AutoDelegate Is Nothing) Then
                Me.onEndGK_Rucno_AutoDelegate = AddressOf Me.OnEndGK_Rucno_Auto
            End If
            If (Me.onGK_Rucno_AutoCompletedDelegate Is Nothing) Then
                Me.onGK_Rucno_AutoCompletedDelegate = AddressOf Me.OnGK_Rucno_AutoCompleted
            End If
            ' Starts the begin, end and completed sequence for this operation through ClientBase.
            MyBase.InvokeAsync(Me.onBeginGK_Rucno_AutoDelegate, New Object() {FirmaID, Partner, isKupci}, Me.onEndGK_Rucno_AutoDelegate, Me.onGK_Rucno_AutoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with three String parameters, returning the service's String reply.
        ''' </summary>
        Public Function GKKUFKIFPromjenaTD(ByVal FirmaID As String, ByVal NizID As String, ByVal poc As String) As String Implements LineWin.CloudGK.ICloudGK.GKKUFKIFPromjenaTD
            Return MyBase.Channel.GKKUFKIFPromjenaTD(FirmaID, NizID, poc)
        End Function
        
        ''' <summary>
        ''' Begin form for GKKUFKIFPromjenaTD; the IAsyncResult it returns must be passed to
        ''' EndGKKUFKIFPromjenaTD.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKKUFKIFPromjenaTD(ByVal FirmaID As String, ByVal NizID As String, ByVal poc As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKKUFKIFPromjenaTD
            Return MyBase.Channel.BeginGKKUFKIFPromjenaTD(FirmaID, NizID, poc, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and returns the reply String, throwing if the service faulted.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKKUFKIFPromjenaTD(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGKKUFKIFPromjenaTD
            Return MyBase.Channel.EndGKKUFKIFPromjenaTD(result)
        End Function
        
        ''' <summary>
        ''' All three values are Strings. If NizID and poc were swapped in either the packing array
        ''' or these indexes, the code would still compile and run but send the values to the wrong
        ''' parameters.
        ''' </summary>
        Private Function OnBeginGKKUFKIFPromjenaTD(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NizID As String = CType(inValues(1),String)
            Dim poc As String = CType(inValues(2),String)
            Return Me.BeginGKKUFKIFPromjenaTD(FirmaID, NizID, poc, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply String at index 0 of the result array.
        ''' </summary>
        Private Function OnEndGKKUFKIFPromjenaTD(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGKKUFKIFPromjenaTD(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The args are built only when GKKUFKIFPromjenaTDCompleted has a handler.
        ''' </summary>
        Private Sub OnGKKUFKIFPromjenaTDCompleted(ByVal state As Object)
            If (Not (Me.GKKUFKIFPromjenaTDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKKUFKIFPromjenaTDCompleted(Me, New GKKUFKIFPromjenaTDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; Nothing is passed on.
        ''' </summary>
        Public Overloads Sub GKKUFKIFPromjenaTDAsync(ByVal FirmaID As String, ByVal NizID As String, ByVal poc As String)
            Me.GKKUFKIFPromjenaTDAsync(FirmaID, NizID, poc, Nothing)
        End Sub
        
        ''' <summary>
        ''' Boxes FirmaID, NizID and poc in that order for OnBeginGKKUFKIFPromjenaTD.
        ''' </summary>
        Public Overloads Sub GKKUFKIFPromjenaTDAsync(ByVal FirmaID As String, ByVal NizID As String, ByVal poc As String, ByVal userState As Object)
            ' The three delegates for this operation are created once per client instance.
            If (Me.onBeginGKKUFKIFPromjenaTDDelegate Is Nothing) Then
                Me.onBeginGKKUFKIFPromjenaTDDelegate = AddressOf Me.OnBeginGKKUFKIFPromjenaTD
            End If
            If (Me.onEndGKKUFKIFPromjenaTDDelegate Is Nothing) Then
                Me.onEndGKKUFKIFPromjenaTDDelegate = AddressOf Me.OnEndGKKUFKIFPromjenaTD
            End If
            If (Me.onGKKUFKIFPromjenaTDCompletedDelegate Is Nothing) Then
                Me.onGKKUFKIFPromjenaTDCompletedDelegate = AddressOf Me.OnGKKUFKIFPromjenaTDCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGKKUFKIFPromjenaTDDelegate, New Object() {FirmaID, NizID, poc}, Me.onEndGKKUFKIFPromjenaTDDelegate, Me.onGKKUFKIFPromjenaTDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. broj is the only Integer argument here; it goes to the service unchanged
        ''' together with the two strings.
        ''' </summary>
        Public Function GKKUFKIFPromjenaDPDV(ByVal FirmaID As String, ByVal NizID As String, ByVal broj As Integer) As String Implements LineWin.CloudGK.ICloudGK.GKKUFKIFPromjenaDPDV
            Return MyBase.Channel.GKKUFKIFPromjenaDPDV(FirmaID, NizID, broj)
        End Function
        
        ''' <summary>
        ''' Begin form; the callback fires when the channel call completes, and
        ''' EndGKKUFKIFPromjenaDPDV must then be called with the same IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKKUFKIFPromjenaDPDV(ByVal FirmaID As String, ByVal NizID As String, ByVal broj As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKKUFKIFPromjenaDPDV
            Return MyBase.Channel.BeginGKKUFKIFPromjenaDPDV(FirmaID, NizID, broj, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply of the call started by BeginGKKUFKIFPromjenaDPDV.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKKUFKIFPromjenaDPDV(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGKKUFKIFPromjenaDPDV
            Return MyBase.Channel.EndGKKUFKIFPromjenaDPDV(result)
        End Function
        
        ''' <summary>
        ''' Worked case: GKKUFKIFPromjenaDPDVAsync("F1", "N1", 5) builds {"F1", "N1", 5}, so FirmaID
        ''' is "F1", NizID is "N1", and inValues(2) unboxes to broj = 5.
        ''' </summary>
        Private Function OnBeginGKKUFKIFPromjenaDPDV(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NizID As String = CType(inValues(1),String)
            Dim broj As Integer = CType(inValues(2),Integer)
            Return Me.BeginGKKUFKIFPromjenaDPDV(FirmaID, NizID, broj, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array holding the reply String.
        ''' </summary>
        Private Function OnEndGKKUFKIFPromjenaDPDV(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGKKUFKIFPromjenaDPDV(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Handler invoked by ClientBase after the End adapter; it does nothing when no one
        ''' listens.
        ''' </summary>
        Private Sub OnGKKUFKIFPromjenaDPDVCompleted(ByVal state As Object)
            If (Not (Me.GKKUFKIFPromjenaDPDVCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKKUFKIFPromjenaDPDVCompleted(Me, New GKKUFKIFPromjenaDPDVCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GKKUFKIFPromjenaDPDVAsync(ByVal FirmaID As String, ByVal NizID As String, ByVal broj As Integer)
            Me.GKKUFKIFPromjenaDPDVAsync(FirmaID, NizID, broj, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately; the reply arrives through GKKUFKIFPromjenaDPDVCompleted.
        ''' </summary>
        Public Overloads Sub GKKUFKIFPromjenaDPDVAsync(ByVal FirmaID As String, ByVal NizID As String, ByVal broj As Integer, ByVal userState As Object)
            If (Me.onBeginGKKUFKIFPromjenaDPDVDelegate Is Nothing) Then
                Me.onBeginGKKUFKIFPromjenaDPDVDelegate = AddressOf Me.OnBeginGKKUFKIFPromjenaDPDV
            End If
            If (Me.onEndGKKUFKIFPromjenaDPDVDelegate Is Nothing) Then
                Me.onEndGKKUFKIFPromjenaDPDVDelegate = AddressOf Me.OnEndGKKUFKIFPromjenaDPDV
            End If
            If (Me.onGKKUFKIFPromjenaDPDVCompletedDelegate Is Nothing) Then
                Me.onGKKUFKIFPromjenaDPDVCompletedDelegate = AddressOf Me.OnGKKUFKIFPromjenaDPDVCompleted
            End If
            ' Array order FirmaID, NizID, broj must match the indexes 0, 1, 2 read in
            ' OnBeginGKKUFKIFPromjenaDPDV.
            MyBase.InvokeAsync(Me.onBeginGKKUFKIFPromjenaDPDVDelegate, New Object() {FirmaID, NizID, broj}, Me.onEndGKKUFKIFPromjenaDPDVDelegate, Me.onGKKUFKIFPromjenaDPDVCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only FirmaID and returns the service's String reply.
        ''' </summary>
        Public Function GKKUFKIFRefreshTD(ByVal FirmaID As String) As String Implements LineWin.CloudGK.ICloudGK.GKKUFKIFRefreshTD
            Return MyBase.Channel.GKKUFKIFRefreshTD(FirmaID)
        End Function
        
        ''' <summary>
        ''' Begin form for GKKUFKIFRefreshTD.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKKUFKIFRefreshTD(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKKUFKIFRefreshTD
            Return MyBase.Channel.BeginGKKUFKIFRefreshTD(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call and returns the reply String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKKUFKIFRefreshTD(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGKKUFKIFRefreshTD
            Return MyBase.Channel.EndGKKUFKIFRefreshTD(result)
        End Function
        
        ''' <summary>
        ''' inValues(0) is the FirmaID placed there by GKKUFKIFRefreshTDAsync.
        ''' </summary>
        Private Function OnBeginGKKUFKIFRefreshTD(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginGKKUFKIFRefreshTD(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply String at index 0.
        ''' </summary>
        Private Function OnEndGKKUFKIFRefreshTD(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGKKUFKIFRefreshTD(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The event is raised only when GKKUFKIFRefreshTDCompleted has a handler.
        ''' </summary>
        Private Sub OnGKKUFKIFRefreshTDCompleted(ByVal state As Object)
            If (Not (Me.GKKUFKIFRefreshTDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKKUFKIFRefreshTDCompleted(Me, New GKKUFKIFRefreshTDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GKKUFKIFRefreshTDAsync(ByVal FirmaID As String)
            Me.GKKUFKIFRefreshTDAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates this operation's delegates and starts the asynchronous call with a
        ''' one-element argument array.
        ''' </summary>
        Public Overloads Sub GKKUFKIFRefreshTDAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginGKKUFKIFRefreshTDDelegate Is Nothing) Then
                Me.onBeginGKKUFKIFRefreshTDDelegate = AddressOf Me.OnBeginGKKUFKIFRefreshTD
            End If
            If (Me.onEndGKKUFKIFRefreshTDDelegate Is Nothing) Then
                Me.onEndGKKUFKIFRefreshTDDelegate = AddressOf Me.OnEndGKKUFKIFRefreshTD
            End If
            If (Me.onGKKUFKIFRefreshTDCompletedDelegate Is Nothing) Then
                Me.onGKKUFKIFRefreshTDCompletedDelegate = AddressOf Me.OnGKKUFKIFRefreshTDCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGKKUFKIFRefreshTDDelegate, New Object() {FirmaID}, Me.onEndGKKUFKIFRefreshTDDelegate, Me.onGKKUFKIFRefreshTDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call whose reply is typed as Object, so callers must cast whatever the service
        ''' sends. Both Date values are passed through unchanged.
        ''' </summary>
        Public Function SaldiranjePDV(ByVal Firma As String, ByVal dtdatumNaloga As Date, ByVal dtDatumOd As Date) As Object Implements LineWin.CloudGK.ICloudGK.SaldiranjePDV
            Return MyBase.Channel.SaldiranjePDV(Firma, dtdatumNaloga, dtDatumOd)
        End Function
        
        ''' <summary>
        ''' Begin form for SaldiranjePDV; both dates travel to the channel as given.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaldiranjePDV(ByVal Firma As String, ByVal dtdatumNaloga As Date, ByVal dtDatumOd As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginSaldiranjePDV
            Return MyBase.Channel.BeginSaldiranjePDV(Firma, dtdatumNaloga, dtDatumOd, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Object reply of the call started by BeginSaldiranjePDV.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaldiranjePDV(ByVal result As System.IAsyncResult) As Object Implements LineWin.CloudGK.ICloudGK.EndSaldiranjePDV
            Return MyBase.Channel.EndSaldiranjePDV(result)
        End Function
        
        ''' <summary>
        ''' Indexes 1 and 2 are both Dates. If dtdatumNaloga and dtDatumOd were swapped on either
        ''' side, no error would occur, but the service would receive them in the wrong parameters.
        ''' </summary>
        Private Function OnBeginSaldiranjePDV(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim dtdatumNaloga As Date = CType(inValues(1),Date)
            Dim dtDatumOd As Date = CType(inValues(2),Date)
            Return Me.BeginSaldiranjePDV(Firma, dtdatumNaloga, dtDatumOd, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' retVal stays typed as Object, so the completed args receive whatever runtime type the
        ''' reply deserialized to.
        ''' </summary>
        Private Function OnEndSaldiranjePDV(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Object = Me.EndSaldiranjePDV(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The event is skipped when SaldiranjePDVCompleted has no subscribers.
        ''' </summary>
        Private Sub OnSaldiranjePDVCompleted(ByVal state As Object)
            If (Not (Me.SaldiranjePDVCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaldiranjePDVCompleted(Me, New SaldiranjePDVCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delegates to the full overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub SaldiranjePDVAsync(ByVal Firma As String, ByVal dtdatumNaloga As Date, ByVal dtDatumOd As Date)
            Me.SaldiranjePDVAsync(Firma, dtdatumNaloga, dtDatumOd, Nothing)
        End Sub
        
        ''' <summary>
        ''' Boxes Firma, dtdatumNaloga and dtDatumOd in that order and starts the event-based call.
        ''' </summary>
        Public Overloads Sub SaldiranjePDVAsync(ByVal Firma As String, ByVal dtdatumNaloga As Date, ByVal dtDatumOd As Date, ByVal userState As Object)
            If (Me.onBeginSaldiranjePDVDelegate Is Nothing) Then
                Me.onBeginSaldiranjePDVDelegate = AddressOf Me.OnBeginSaldiranjePDV
            End If
            If (Me.onEndSaldiranjePDVDelegate Is Nothing) Then
                Me.onEndSaldiranjePDVDelegate = AddressOf Me.OnEndSaldiranjePDV
            End If
            If (Me.onSaldiranjePDVCompletedDelegate Is Nothing) Then
                Me.onSaldiranjePDVCompletedDelegate = AddressOf Me.OnSaldiranjePDVCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSaldiranjePDVDelegate, New Object() {Firma, dtdatumNaloga, dtDatumOd}, Me.onEndSaldiranjePDVDelegate, Me.onSaldiranjePDVCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID and NizID and returns the String reply.
        ''' </summary>
        Public Function GKKUFKIFPromjenaTaraba(ByVal FirmaID As String, ByVal NizID As String) As String Implements LineWin.CloudGK.ICloudGK.GKKUFKIFPromjenaTaraba
            Return MyBase.Channel.GKKUFKIFPromjenaTaraba(FirmaID, NizID)
        End Function
        
        ''' <summary>
        ''' Begin form for GKKUFKIFPromjenaTaraba, paired with EndGKKUFKIFPromjenaTaraba.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKKUFKIFPromjenaTaraba(ByVal FirmaID As String, ByVal NizID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKKUFKIFPromjenaTaraba
            Return MyBase.Channel.BeginGKKUFKIFPromjenaTaraba(FirmaID, NizID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call; a service fault is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKKUFKIFPromjenaTaraba(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGKKUFKIFPromjenaTaraba
            Return MyBase.Channel.EndGKKUFKIFPromjenaTaraba(result)
        End Function
        
        ''' <summary>
        ''' Two String values unpacked from indexes 0 and 1 in the order GKKUFKIFPromjenaTarabaAsync
        ''' packed them.
        ''' </summary>
        Private Function OnBeginGKKUFKIFPromjenaTaraba(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NizID As String = CType(inValues(1),String)
            Return Me.BeginGKKUFKIFPromjenaTaraba(FirmaID, NizID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reply String at index 0 of the result array.
        ''' </summary>
        Private Function OnEndGKKUFKIFPromjenaTaraba(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGKKUFKIFPromjenaTaraba(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The args are built only when GKKUFKIFPromjenaTarabaCompleted has a handler attached.
        ''' </summary>
        Private Sub OnGKKUFKIFPromjenaTarabaCompleted(ByVal state As Object)
            If (Not (Me.GKKUFKIFPromjenaTarabaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKKUFKIFPromjenaTarabaCompleted(Me, New GKKUFKIFPromjenaTarabaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GKKUFKIFPromjenaTarabaAsync(ByVal FirmaID As String, ByVal NizID As String)
            Me.GKKUFKIFPromjenaTarabaAsync(FirmaID, NizID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point for GKKUFKIFPromjenaTaraba; it creates the cached delegates on
        ''' first use, then hands the two-element argument array to InvokeAsync.
        ''' </summary>
        Public Overloads Sub GKKUFKIFPromjenaTarabaAsync(ByVal FirmaID As String, ByVal NizID As String, ByVal userState As Object)
            If (Me.onBeginGKKUFKIFPromjenaTarabaDelegate Is Nothing) Then
                Me.onBeginGKKUFKIFPromjenaTarabaDelegate = AddressOf Me.OnBeginGKKUFKIFPromjenaTaraba
            End If
            If (Me.onEndGKKUFKIFPromjenaTarabaDelegate Is Nothing) Then
                Me.onEndGKKUFKIFPromjenaTarabaDelegate = AddressOf Me.OnEndGKKUFKIFPromjenaTaraba
            End If
            If (Me.onGKKUFKIFPromjenaTarabaCompletedDelegate Is Nothing) Then
                Me.onGKKUFKIFPromjenaTarabaCompletedDelegate = AddressOf Me.OnGKKUFKIFPromjenaTarabaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGKKUFKIFPromjenaTarabaDelegate, New Object() {FirmaID, NizID}, Me.onEndGKKUFKIFPromjenaTarabaDelegate, Me.onGKKUFKIFPromjenaTarabaCompletedDelegate, userState)
        End Sub
    End Class
    
End Namespace
