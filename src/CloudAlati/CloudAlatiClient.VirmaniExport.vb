' Client-side proxy methods for a remote service contract covering payment-order operations
' (deleting by type, building from contracts, importing a DataSet, refreshing a selection, CSV and
' XML exports, an e-banking export) plus fetching a table's DataSet shape. Every operation
' forwards to MyBase.Channel through a blocking call, a Begin/End pair, or an event-based Async
' call. The event-based path runs Async, then InvokeAsync, then OnBegin (unpacks the boxed
' arguments), then Begin, then OnEnd (packs the results), then OnCompleted (raises the matching
' Completed event). The three adapter delegates for each operation are kept in per-instance fields
' and shared by every call of that operation.
Imports System.ServiceModel

Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' Adapter that InvokeAsync calls to start the request. It takes arguments back out of the
        ''' Object array by position, so indexes 0 and 1 must match the order used in
        ''' Virmani_BrisiCijeliTipAsync when it builds that array.
        ''' </summary>
        Private Function OnBeginVirmani_BrisiCijeliTip(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' Tip was boxed as a Short when the array was built, so this CType unboxes it
            ' directly. Putting a different type at index 1 would make the cast fail when the call
            ' starts.
            Dim Tip As Short = CType(inValues(1),Short)
            Return Me.BeginVirmani_BrisiCijeliTip(Firma, Tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the request and wraps the single String result as element 0 of the Results array
        ''' that the Completed handler later receives.
        ''' </summary>
        Private Function OnEndVirmani_BrisiCijeliTip(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndVirmani_BrisiCijeliTip(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. State is the base class's InvokeAsyncCompletedEventArgs,
        ''' which carries the results array, any error, the cancel flag and the caller's userState.
        ''' </summary>
        Private Sub OnVirmani_BrisiCijeliTipCompleted(ByVal state As Object)
            ' Nothing needs to be raised when no handler is attached, so the typed event args are
            ' only built when the event has subscribers.
            If (Not (Me.Virmani_BrisiCijeliTipCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Results is passed unchanged. When an error occurred it can hold no usable value,
                ' so handlers should check Error before reading the result.
                RaiseEvent Virmani_BrisiCijeliTipCompleted(Me, New Virmani_BrisiCijeliTipCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that starts the call with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Virmani_BrisiCijeliTipAsync(ByVal Firma As String, ByVal Tip As Short)
            Me.Virmani_BrisiCijeliTipAsync(Firma, Tip, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. The outcome is reported only through
        ''' Virmani_BrisiCijeliTipCompleted, and the userState given here comes back as UserState in
        ''' that event.
        ''' </summary>
        Public Overloads Sub Virmani_BrisiCijeliTipAsync(ByVal Firma As String, ByVal Tip As Short, ByVal userState As Object)
            ' The three delegates are created on the first call only and then reused. Each field
            ' is written only while it is still Nothing.
            If (Me.onBeginVirmani_BrisiCijeliTipDelegate Is Nothing) Then
                Me.onBeginVirmani_BrisiCijeliTipDelegate = AddressOf Me.OnBeginVirmani_BrisiCijeliTip
            End If
            If (Me.onEndVirmani_BrisiCijeliTipDelegate Is Nothing) Then
                Me.onEndVirmani_BrisiCijeliTipDelegate = AddressOf Me.OnEndVirmani_BrisiCijeliTip
            End If
            If (Me.onVirmani_BrisiCijeliTipCompletedDelegate Is Nothing) Then
                Me.onVirmani_BrisiCijeliTipCompletedDelegate = AddressOf Me.OnVirmani_BrisiCijeliTipCompleted
            End If
            ' Firma and Tip are boxed in this order. OnBeginVirmani_BrisiCijeliTip reads them back
            ' as indexes 0 and 1. InvokeAsync calls the begin delegate, then the end delegate,
            ' then the completion delegate.
            MyBase.InvokeAsync(Me.onBeginVirmani_BrisiCijeliTipDelegate, New Object() {Firma, Tip}, Me.onEndVirmani_BrisiCijeliTipDelegate, Me.onVirmani_BrisiCijeliTipCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the DataSet the service sends for the given table name. The
        ''' calling thread waits for the reply.
        ''' </summary>
        Public Function GetTableBluePrint(ByVal Firma As String, ByVal xTableName As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.GetTableBluePrint
            Return MyBase.Channel.GetTableBluePrint(Firma, xTableName)
        End Function
        
        ''' <summary>
        ''' Starts the same request under the IAsyncResult pattern. The Advanced editor-browsable
        ''' flag hides it from default member lists, but it stays callable. EndGetTableBluePrint
        ''' must later be called with the returned IAsyncResult to get the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetTableBluePrint(ByVal Firma As String, ByVal xTableName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginGetTableBluePrint
            Return MyBase.Channel.BeginGetTableBluePrint(Firma, xTableName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginGetTableBluePrint and returns its DataSet. A fault from
        ''' the service is raised here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetTableBluePrint(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndGetTableBluePrint
            Return MyBase.Channel.EndGetTableBluePrint(result)
        End Function
        
        ''' <summary>
        ''' Unpacks Firma from index 0 and xTableName from index 1, the order GetTableBluePrintAsync
        ''' used when boxing them.
        ''' </summary>
        Private Function OnBeginGetTableBluePrint(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xTableName As String = CType(inValues(1),String)
            Return Me.BeginGetTableBluePrint(Firma, xTableName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet becomes element 0 of the Results array passed to
        ''' GetTableBluePrintCompletedEventArgs.
        ''' </summary>
        Private Function OnEndGetTableBluePrint(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndGetTableBluePrint(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Turns the base completion state into GetTableBluePrintCompletedEventArgs and raises the
        ''' event, but only when a handler is attached.
        ''' </summary>
        Private Sub OnGetTableBluePrintCompleted(ByVal state As Object)
            If (Not (Me.GetTableBluePrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetTableBluePrintCompleted(Me, New GetTableBluePrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub GetTableBluePrintAsync(ByVal Firma As String, ByVal xTableName As String)
            Me.GetTableBluePrintAsync(Firma, xTableName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form. The DataSet arrives in GetTableBluePrintCompleted, and the userState
        ''' given here is echoed back there for matching.
        ''' </summary>
        Public Overloads Sub GetTableBluePrintAsync(ByVal Firma As String, ByVal xTableName As String, ByVal userState As Object)
            If (Me.onBeginGetTableBluePrintDelegate Is Nothing) Then
                Me.onBeginGetTableBluePrintDelegate = AddressOf Me.OnBeginGetTableBluePrint
            End If
            If (Me.onEndGetTableBluePrintDelegate Is Nothing) Then
                Me.onEndGetTableBluePrintDelegate = AddressOf Me.OnEndGetTableBluePrint
            End If
            If (Me.onGetTableBluePrintCompletedDelegate Is Nothing) Then
                Me.onGetTableBluePrintCompletedDelegate = AddressOf Me.OnGetTableBluePrintCompleted
            End If
            ' The adapter delegates are reused across calls on this client. The argument array
            ' order must stay in step with OnBeginGetTableBluePrint.
            MyBase.InvokeAsync(Me.onBeginGetTableBluePrintDelegate, New Object() {Firma, xTableName}, Me.onEndGetTableBluePrintDelegate, Me.onGetTableBluePrintCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning a Boolean. sMessage is ByRef, so after the call it holds
        ''' whatever text the channel sets, alongside the returned flag.
        ''' </summary>
        Public Function Virmani_KreiranjeIzUgovora(ByVal FirmaID As String, ByVal xNizUgovora As String, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bBrisiPrethodne As Boolean, ByVal bZbirno As Boolean, ByRef sMessage As String) As Boolean Implements LineWin.CloudAlati.ICloudAlati.Virmani_KreiranjeIzUgovora
            Return MyBase.Channel.Virmani_KreiranjeIzUgovora(FirmaID, xNizUgovora, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bBrisiPrethodne, bZbirno, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin form. sMessage is listed as ByRef, but the text the caller sees is the one that
        ''' comes back through EndVirmani_KreiranjeIzUgovora.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_KreiranjeIzUgovora(ByVal FirmaID As String, ByVal xNizUgovora As String, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bBrisiPrethodne As Boolean, ByVal bZbirno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_KreiranjeIzUgovora
            Return MyBase.Channel.BeginVirmani_KreiranjeIzUgovora(FirmaID, xNizUgovora, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bBrisiPrethodne, bZbirno, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes before the IAsyncResult here. Callers pass a String variable, which the
        ''' channel fills when the call completes, and the Boolean result is returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_KreiranjeIzUgovora(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_KreiranjeIzUgovora
            Return MyBase.Channel.EndVirmani_KreiranjeIzUgovora(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks ten arguments by position, 0 to 9, matching the array in
        ''' Virmani_KreiranjeIzUgovoraAsync. For example, index 3 is Datum and indexes 4 and 5 are
        ''' the tax-period start and end dates. Reordering either side would hand Dates or Booleans
        ''' to the wrong parameter or make a cast fail.
        ''' </summary>
        Private Function OnBeginVirmani_KreiranjeIzUgovora(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNizUgovora As String = CType(inValues(1),String)
            Dim sMjesto As String = CType(inValues(2),String)
            ' The Date values were boxed as Date, so each CType unboxes back to the same Date
            ' value.
            Dim Datum As Date = CType(inValues(3),Date)
            Dim poreskiOdDatum As Date = CType(inValues(4),Date)
            Dim poreskiDoDatum As Date = CType(inValues(5),Date)
            Dim PozivNaBroj As String = CType(inValues(6),String)
            Dim bBrisiPrethodne As Boolean = CType(inValues(7),Boolean)
            Dim bZbirno As Boolean = CType(inValues(8),Boolean)
            ' This local receives any value that Begin writes back through ByRef, but it is
            ' discarded once this adapter returns. The message the event reports is taken from the
            ' End call instead.
            Dim sMessage As String = CType(inValues(9),String)
            Return Me.BeginVirmani_KreiranjeIzUgovora(FirmaID, xNizUgovora, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bBrisiPrethodne, bZbirno, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndVirmani_KreiranjeIzUgovora(ByVal result As System.IAsyncResult) As Object()
            ' Starts sMessage at the default value for String, which is Nothing, so the ByRef
            ' argument of the End call has a defined value before the channel overwrites it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndVirmani_KreiranjeIzUgovora(sMessage, result)
            ' Result order is message at index 0 and Boolean result at index 1.
            ' Virmani_KreiranjeIzUgovoraCompletedEventArgs gets this array as Results, so anything
            ' reading it must use the same positions.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Virmani_KreiranjeIzUgovoraCompleted with the two-element results array, and only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnVirmani_KreiranjeIzUgovoraCompleted(ByVal state As Object)
            If (Not (Me.Virmani_KreiranjeIzUgovoraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_KreiranjeIzUgovoraCompleted(Me, New Virmani_KreiranjeIzUgovoraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState. sMessage is taken ByVal here because the event-based pattern
        ''' returns the updated message in the Completed event rather than through this argument.
        ''' </summary>
        Public Overloads Sub Virmani_KreiranjeIzUgovoraAsync(ByVal FirmaID As String, ByVal xNizUgovora As String, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bBrisiPrethodne As Boolean, ByVal bZbirno As Boolean, ByVal sMessage As String)
            Me.Virmani_KreiranjeIzUgovoraAsync(FirmaID, xNizUgovora, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bBrisiPrethodne, bZbirno, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. The Boolean result and the service's message both
        ''' arrive in Virmani_KreiranjeIzUgovoraCompleted.
        ''' </summary>
        Public Overloads Sub Virmani_KreiranjeIzUgovoraAsync(ByVal FirmaID As String, ByVal xNizUgovora As String, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bBrisiPrethodne As Boolean, ByVal bZbirno As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVirmani_KreiranjeIzUgovoraDelegate Is Nothing) Then
                Me.onBeginVirmani_KreiranjeIzUgovoraDelegate = AddressOf Me.OnBeginVirmani_KreiranjeIzUgovora
            End If
            If (Me.onEndVirmani_KreiranjeIzUgovoraDelegate Is Nothing) Then
                Me.onEndVirmani_KreiranjeIzUgovoraDelegate = AddressOf Me.OnEndVirmani_KreiranjeIzUgovora
            End If
            If (Me.onVirmani_KreiranjeIzUgovoraCompletedDelegate Is Nothing) Then
                Me.onVirmani_KreiranjeIzUgovoraCompletedDelegate = AddressOf Me.OnVirmani_KreiranjeIzUgovoraCompleted
            End If
            ' All ten values are boxed in the order OnBeginVirmani_KreiranjeIzUgovora reads them,
            ' from FirmaID at index 0 to sMessage at index 9.
            MyBase.InvokeAsync(Me.onBeginVirmani_KreiranjeIzUgovoraDelegate, New Object() {FirmaID, xNizUgovora, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bBrisiPrethodne, bZbirno, sMessage}, Me.onEndVirmani_KreiranjeIzUgovoraDelegate, Me.onVirmani_KreiranjeIzUgovoraCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the DataSet to the service for the given FirmaID and returns the service's String
        ''' reply. The call blocks until the reply arrives.
        ''' </summary>
        Public Function Virmani_Import_Subvencije(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudAlati.ICloudAlati.Virmani_Import_Subvencije
            Return MyBase.Channel.Virmani_Import_Subvencije(FirmaID, DS)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_Import_Subvencije(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_Import_Subvencije
            Return MyBase.Channel.BeginVirmani_Import_Subvencije(FirmaID, DS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_Import_Subvencije(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_Import_Subvencije
            Return MyBase.Channel.EndVirmani_Import_Subvencije(result)
        End Function
        
        ''' <summary>
        ''' Index 0 holds the firm id and index 1 holds the DataSet. The DataSet is cast back from
        ''' Object, so the reference placed in the array is what gets sent.
        ''' </summary>
        Private Function OnBeginVirmani_Import_Subvencije(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Return Me.BeginVirmani_Import_Subvencije(FirmaID, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply becomes element 0 of the Results array passed to
        ''' Virmani_Import_SubvencijeCompletedEventArgs.
        ''' </summary>
        Private Function OnEndVirmani_Import_Subvencije(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndVirmani_Import_Subvencije(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds the typed event args from the base completion state and raises
        ''' Virmani_Import_SubvencijeCompleted when it has a handler.
        ''' </summary>
        Private Sub OnVirmani_Import_SubvencijeCompleted(ByVal state As Object)
            If (Not (Me.Virmani_Import_SubvencijeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_Import_SubvencijeCompleted(Me, New Virmani_Import_SubvencijeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Virmani_Import_SubvencijeAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet)
            Me.Virmani_Import_SubvencijeAsync(FirmaID, DS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking import. The reply, or any error, comes back through
        ''' Virmani_Import_SubvencijeCompleted.
        ''' </summary>
        Public Overloads Sub Virmani_Import_SubvencijeAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginVirmani_Import_SubvencijeDelegate Is Nothing) Then
                Me.onBeginVirmani_Import_SubvencijeDelegate = AddressOf Me.OnBeginVirmani_Import_Subvencije
            End If
            If (Me.onEndVirmani_Import_SubvencijeDelegate Is Nothing) Then
                Me.onEndVirmani_Import_SubvencijeDelegate = AddressOf Me.OnEndVirmani_Import_Subvencije
            End If
            If (Me.onVirmani_Import_SubvencijeCompletedDelegate Is Nothing) Then
                Me.onVirmani_Import_SubvencijeCompletedDelegate = AddressOf Me.OnVirmani_Import_SubvencijeCompleted
            End If
            ' FirmaID and DS are boxed in the order OnBeginVirmani_Import_Subvencije expects. The
            ' delegate fields are set only once per client instance.
            MyBase.InvokeAsync(Me.onBeginVirmani_Import_SubvencijeDelegate, New Object() {FirmaID, DS}, Me.onEndVirmani_Import_SubvencijeDelegate, Me.onVirmani_Import_SubvencijeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with no return value. nizVirmana is passed through as a single String, and
        ''' the service decides how to split it.
        ''' </summary>
        Public Sub Virmani_OsvjeziSelektovane(ByVal FirmaID As String, ByVal nizVirmana As String) Implements LineWin.CloudAlati.ICloudAlati.Virmani_OsvjeziSelektovane
            MyBase.Channel.Virmani_OsvjeziSelektovane(FirmaID, nizVirmana)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_OsvjeziSelektovane(ByVal FirmaID As String, ByVal nizVirmana As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_OsvjeziSelektovane
            Return MyBase.Channel.BeginVirmani_OsvjeziSelektovane(FirmaID, nizVirmana, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and gives no value back. A fault from the service is still raised
        ''' here, so this must be called even though nothing is returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndVirmani_OsvjeziSelektovane(ByVal result As System.IAsyncResult) Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_OsvjeziSelektovane
            MyBase.Channel.EndVirmani_OsvjeziSelektovane(result)
        End Sub
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and nizVirmana from index 1 of the argument array.
        ''' </summary>
        Private Function OnBeginVirmani_OsvjeziSelektovane(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim nizVirmana As String = CType(inValues(1),String)
            Return Me.BeginVirmani_OsvjeziSelektovane(FirmaID, nizVirmana, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End call is still needed to finish the request and surface any fault, even though
        ''' there is no result to pack.
        ''' </summary>
        Private Function OnEndVirmani_OsvjeziSelektovane(ByVal result As System.IAsyncResult) As Object()
            Me.EndVirmani_OsvjeziSelektovane(result)
            ' No results array is produced, which is why the completion handler below uses plain
            ' AsyncCompletedEventArgs without results.
            Return Nothing
        End Function
        
        Private Sub OnVirmani_OsvjeziSelektovaneCompleted(ByVal state As Object)
            If (Not (Me.Virmani_OsvjeziSelektovaneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Only the error, the cancel flag and the userState are forwarded. Handlers learn
                ' whether the refresh succeeded by checking whether Error is Nothing.
                RaiseEvent Virmani_OsvjeziSelektovaneCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Virmani_OsvjeziSelektovaneAsync(ByVal FirmaID As String, ByVal nizVirmana As String)
            Me.Virmani_OsvjeziSelektovaneAsync(FirmaID, nizVirmana, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking refresh, completed through Virmani_OsvjeziSelektovaneCompleted. The three
        ''' adapter delegates are created on the first call and cached.
        ''' </summary>
        Public Overloads Sub Virmani_OsvjeziSelektovaneAsync(ByVal FirmaID As String, ByVal nizVirmana As String, ByVal userState As Object)
            If (Me.onBeginVirmani_OsvjeziSelektovaneDelegate Is Nothing) Then
                Me.onBeginVirmani_OsvjeziSelektovaneDelegate = AddressOf Me.OnBeginVirmani_OsvjeziSelektovane
            End If
            If (Me.onEndVirmani_OsvjeziSelektovaneDelegate Is Nothing) Then
                Me.onEndVirmani_OsvjeziSelektovaneDelegate = AddressOf Me.OnEndVirmani_OsvjeziSelektovane
            End If
            If (Me.onVirmani_OsvjeziSelektovaneCompletedDelegate Is Nothing) Then
                Me.onVirmani_OsvjeziSelektovaneCompletedDelegate = AddressOf Me.OnVirmani_OsvjeziSelektovaneCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVirmani_OsvjeziSelektovaneDelegate, New Object() {FirmaID, nizVirmana}, Me.onEndVirmani_OsvjeziSelektovaneDelegate, Me.onVirmani_OsvjeziSelektovaneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the CSV export for FirmaID as a raw Byte array. The bytes are
        ''' passed through unchanged, and turning them into text or a file is up to the caller.
        ''' </summary>
        Public Function Virmani_ExportCSV(ByVal FirmaID As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_ExportCSV
            Return MyBase.Channel.Virmani_ExportCSV(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_ExportCSV(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_ExportCSV
            Return MyBase.Channel.BeginVirmani_ExportCSV(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_ExportCSV(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_ExportCSV
            Return MyBase.Channel.EndVirmani_ExportCSV(result)
        End Function
        
        ''' <summary>
        ''' The only argument is FirmaID, at index 0.
        ''' </summary>
        Private Function OnBeginVirmani_ExportCSV(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginVirmani_ExportCSV(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Byte array is stored as a single element of the results, so the event args get the
        ''' whole array as element 0.
        ''' </summary>
        Private Function OnEndVirmani_ExportCSV(ByVal result As System.IAsyncResult) As Object()
            Dim retVal() As Byte = Me.EndVirmani_ExportCSV(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Virmani_ExportCSVCompleted with the byte results, and only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnVirmani_ExportCSVCompleted(ByVal state As Object)
            If (Not (Me.Virmani_ExportCSVCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_ExportCSVCompleted(Me, New Virmani_ExportCSVCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Virmani_ExportCSVAsync(ByVal FirmaID As String)
            Me.Virmani_ExportCSVAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking CSV export. The file content arrives in Virmani_ExportCSVCompleted, and
        ''' userState tells overlapping requests apart.
        ''' </summary>
        Public Overloads Sub Virmani_ExportCSVAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginVirmani_ExportCSVDelegate Is Nothing) Then
                Me.onBeginVirmani_ExportCSVDelegate = AddressOf Me.OnBeginVirmani_ExportCSV
            End If
            If (Me.onEndVirmani_ExportCSVDelegate Is Nothing) Then
                Me.onEndVirmani_ExportCSVDelegate = AddressOf Me.OnEndVirmani_ExportCSV
            End If
            If (Me.onVirmani_ExportCSVCompletedDelegate Is Nothing) Then
                Me.onVirmani_ExportCSVCompletedDelegate = AddressOf Me.OnVirmani_ExportCSVCompleted
            End If
            ' A one-element argument array holding FirmaID, matching what OnBeginVirmani_ExportCSV
            ' reads.
            MyBase.InvokeAsync(Me.onBeginVirmani_ExportCSVDelegate, New Object() {FirmaID}, Me.onEndVirmani_ExportCSVDelegate, Me.onVirmani_ExportCSVCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Separate service operation from Virmani_ExportCSV, with the same shape: FirmaID in, a
        ''' Byte array out.
        ''' </summary>
        Public Function Virmani_ExportCSV_BA(ByVal FirmaID As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_ExportCSV_BA
            Return MyBase.Channel.Virmani_ExportCSV_BA(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_ExportCSV_BA(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_ExportCSV_BA
            Return MyBase.Channel.BeginVirmani_ExportCSV_BA(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_ExportCSV_BA(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_ExportCSV_BA
            Return MyBase.Channel.EndVirmani_ExportCSV_BA(result)
        End Function
        
        Private Function OnBeginVirmani_ExportCSV_BA(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginVirmani_ExportCSV_BA(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the returned bytes as element 0 for Virmani_ExportCSV_BACompletedEventArgs.
        ''' </summary>
        Private Function OnEndVirmani_ExportCSV_BA(ByVal result As System.IAsyncResult) As Object()
            Dim retVal() As Byte = Me.EndVirmani_ExportCSV_BA(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Virmani_ExportCSV_BACompleted from the base completion state, and only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnVirmani_ExportCSV_BACompleted(ByVal state As Object)
            If (Not (Me.Virmani_ExportCSV_BACompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_ExportCSV_BACompleted(Me, New Virmani_ExportCSV_BACompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Virmani_ExportCSV_BAAsync(ByVal FirmaID As String)
            Me.Virmani_ExportCSV_BAAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the second CSV export, using its own cached adapter delegates
        ''' separate from Virmani_ExportCSV's.
        ''' </summary>
        Public Overloads Sub Virmani_ExportCSV_BAAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginVirmani_ExportCSV_BADelegate Is Nothing) Then
                Me.onBeginVirmani_ExportCSV_BADelegate = AddressOf Me.OnBeginVirmani_ExportCSV_BA
            End If
            If (Me.onEndVirmani_ExportCSV_BADelegate Is Nothing) Then
                Me.onEndVirmani_ExportCSV_BADelegate = AddressOf Me.OnEndVirmani_ExportCSV_BA
            End If
            If (Me.onVirmani_ExportCSV_BACompletedDelegate Is Nothing) Then
                Me.onVirmani_ExportCSV_BACompletedDelegate = AddressOf Me.OnVirmani_ExportCSV_BACompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVirmani_ExportCSV_BADelegate, New Object() {FirmaID}, Me.onEndVirmani_ExportCSV_BADelegate, Me.onVirmani_ExportCSV_BACompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning the XML export as bytes. The JP flag is passed to the service
        ''' unchanged and selects nothing on the client side.
        ''' </summary>
        Public Function Virmani_ExportXML(ByVal FirmaID As String, ByVal JP As Boolean) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_ExportXML
            Return MyBase.Channel.Virmani_ExportXML(FirmaID, JP)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_ExportXML(ByVal FirmaID As String, ByVal JP As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_ExportXML
            Return MyBase.Channel.BeginVirmani_ExportXML(FirmaID, JP, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_ExportXML(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_ExportXML
            Return MyBase.Channel.EndVirmani_ExportXML(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and JP from index 1. JP was boxed as a Boolean and unboxes
        ''' back to the same value.
        ''' </summary>
        Private Function OnBeginVirmani_ExportXML(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim JP As Boolean = CType(inValues(1),Boolean)
            Return Me.BeginVirmani_ExportXML(FirmaID, JP, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The XML bytes become element 0 of the Results array given to
        ''' Virmani_ExportXMLCompletedEventArgs.
        ''' </summary>
        Private Function OnEndVirmani_ExportXML(ByVal result As System.IAsyncResult) As Object()
            Dim retVal() As Byte = Me.EndVirmani_ExportXML(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Virmani_ExportXMLCompleted with the packed results, and only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnVirmani_ExportXMLCompleted(ByVal state As Object)
            If (Not (Me.Virmani_ExportXMLCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_ExportXMLCompleted(Me, New Virmani_ExportXMLCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Virmani_ExportXMLAsync(ByVal FirmaID As String, ByVal JP As Boolean)
            Me.Virmani_ExportXMLAsync(FirmaID, JP, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking XML export. The bytes come back in Virmani_ExportXMLCompleted.
        ''' </summary>
        Public Overloads Sub Virmani_ExportXMLAsync(ByVal FirmaID As String, ByVal JP As Boolean, ByVal userState As Object)
            If (Me.onBeginVirmani_ExportXMLDelegate Is Nothing) Then
                Me.onBeginVirmani_ExportXMLDelegate = AddressOf Me.OnBeginVirmani_ExportXML
            End If
            If (Me.onEndVirmani_ExportXMLDelegate Is Nothing) Then
                Me.onEndVirmani_ExportXMLDelegate = AddressOf Me.OnEndVirmani_ExportXML
            End If
            If (Me.onVirmani_ExportXMLCompletedDelegate Is Nothing) Then
                Me.onVirmani_ExportXMLCompletedDelegate = AddressOf Me.OnVirmani_ExportXMLCompleted
            End If
            ' FirmaID and JP are boxed in the order the OnBegin adapter expects.
            MyBase.InvokeAsync(Me.onBeginVirmani_ExportXMLDelegate, New Object() {FirmaID, JP}, Me.onEndVirmani_ExportXMLDelegate, Me.onVirmani_ExportXMLCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns bytes and also fills sMessage through ByRef. Callers should
        ''' read both the returned array and the message after it returns.
        ''' </summary>
        Public Function Virmani_eBanking_Hypo(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_eBanking_Hypo
            Return MyBase.Channel.Virmani_eBanking_Hypo(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin form of the e-banking export. As with the other ByRef operation, the message the
        ''' caller should rely on is the one EndVirmani_eBanking_Hypo fills in.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_eBanking_Hypo(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_eBanking_Hypo
            Return MyBase.Channel.BeginVirmani_eBanking_Hypo(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes before the IAsyncResult. The channel writes the message into it and
        ''' returns the byte content. A fault from the service is raised here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_eBanking_Hypo(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_eBanking_Hypo
            Return MyBase.Channel.EndVirmani_eBanking_Hypo(sMessage, result)
        End Function
    End Class
End Namespace
