' Client-side members for a group of CloudRM service operations, mostly offered in three forms: a
' blocking call that forwards to MyBase.Channel, a Begin/End pair in the IAsyncResult pattern, and
' an event-based XxxAsync pair of overloads. On the event path, XxxAsync caches three delegates
' once and passes InvokeAsync an Object array of arguments. InvokeAsync then calls OnBeginXxx to
' unpack that array into a Begin call, OnEndXxx to pack the End result into an Object array, and
' OnXxxCompleted to raise XxxCompleted with that array as Results. The position of each value in
' these arrays is the only link between the steps, so the Async overload, OnBegin and OnEnd must
' agree on it, and so must whatever reads the event's Results. XML_RM_Export and XML_RM_Import use
' request and response wrapper types on the interface, with public overloads that build the
' request and unwrap its single result field.
Option Strict On
Option Explicit On


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Completion callback that InvokeAsync runs after OnEndReport_Normativ_IzRadnogNaloga has
        ''' produced the result array. It turns that array into the typed event args that
        ''' subscribers receive.
        ''' </summary>
        Private Sub OnReport_Normativ_IzRadnogNalogaCompleted(ByVal state As Object)
            ' Is binds tighter than Not in VB, so this reads Not (X Is Nothing). X is the hidden
            ' backing delegate that VB creates for the event, so the args are only built when at
            ' least one handler is attached.
            If (Not (Me.Report_Normativ_IzRadnogNalogaCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeAsyncCompletedEventArgs as its state.
                ' Results holds the array from the end delegate, or is empty when Error is set.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged, so a handler should check
                ' Error before reading a result built from Results.
                RaiseEvent Report_Normativ_IzRadnogNalogaCompleted(Me, New Report_Normativ_IzRadnogNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Report_Normativ_IzRadnogNalogaAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal sMessage As String)
            ' A Nothing userState means callers cannot tell apart overlapping calls of this
            ' operation when the Completed event fires.
            Me.Report_Normativ_IzRadnogNalogaAsync(Firma, ZagID, OtacID, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Report_Normativ_IzRadnogNalogaAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegate fields are created on first use and reused on later calls, so
            ' repeated Async calls do not allocate new delegates. The other Async overloads in
            ' this class follow the same pattern.
            If (Me.onBeginReport_Normativ_IzRadnogNalogaDelegate Is Nothing) Then
                Me.onBeginReport_Normativ_IzRadnogNalogaDelegate = AddressOf Me.OnBeginReport_Normativ_IzRadnogNaloga
            End If
            If (Me.onEndReport_Normativ_IzRadnogNalogaDelegate Is Nothing) Then
                Me.onEndReport_Normativ_IzRadnogNalogaDelegate = AddressOf Me.OnEndReport_Normativ_IzRadnogNaloga
            End If
            If (Me.onReport_Normativ_IzRadnogNalogaCompletedDelegate Is Nothing) Then
                Me.onReport_Normativ_IzRadnogNalogaCompletedDelegate = AddressOf Me.OnReport_Normativ_IzRadnogNalogaCompleted
            End If
            ' The four arguments are boxed in the order Firma, ZagID, OtacID, sMessage, and the
            ' matching OnBegin method must read them back at indexes 0 to 3. userState travels
            ' with the call and comes back as e.UserState.
            MyBase.InvokeAsync(Me.onBeginReport_Normativ_IzRadnogNalogaDelegate, New Object() {Firma, ZagID, OtacID, sMessage}, Me.onEndReport_Normativ_IzRadnogNalogaDelegate, Me.onReport_Normativ_IzRadnogNalogaCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Nivelacija_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal ObrJed As String, ByRef sMessage As String) As Integer Implements LineWin.CloudRM.ICloudRM.Nivelacija_Nova
            ' Blocking call that forwards to the channel. sMessage is ByRef, so the text the
            ' service sends back replaces the caller's variable when the call returns.
            Return MyBase.Channel.Nivelacija_Nova(Firma, Datum, Skladiste, Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT, DS_SIFRA, ObrJed, sMessage)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNivelacija_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal ObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginNivelacija_Nova
            ' In the IAsyncResult pattern the sMessage passed here is only sent out. The updated
            ' text reaches the caller through the ByRef argument of EndNivelacija_Nova, not
            ' through this one.
            Return MyBase.Channel.BeginNivelacija_Nova(Firma, Datum, Skladiste, Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT, DS_SIFRA, ObrJed, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNivelacija_Nova(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndNivelacija_Nova
            ' Blocks until the operation behind result finishes, then writes the returned message
            ' into sMessage and returns the integer result. Service or transport failures surface
            ' here as exceptions.
            Return MyBase.Channel.EndNivelacija_Nova(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. It unpacks the seven-element array built by
        ''' Nivelacija_NovaAsync by position: index 0 Firma, 1 Datum, 2 Skladiste, 3 the Vrsta_
        ''' value, 4 DS_SIFRA, 5 ObrJed, 6 sMessage.
        ''' </summary>
        Private Function OnBeginNivelacija_Nova(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' Under Option Strict, CType from Object converts the boxed value, so index 1 must
            ' hold a Date or this throws InvalidCastException before any request is sent.
            Dim Datum As Date = CType(inValues(1),Date)
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short = CType(inValues(3),Short)
            ' The DataSet reference is passed on as is. The caller's DataSet is what gets
            ' serialized when the request is sent.
            Dim DS_SIFRA As System.Data.DataSet = CType(inValues(4),System.Data.DataSet)
            Dim ObrJed As String = CType(inValues(5),String)
            ' sMessage is a local copy, so the ByRef parameter of BeginNivelacija_Nova cannot
            ' reach the caller's variable. The returned text comes back only through
            ' OnEndNivelacija_Nova.
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginNivelacija_Nova(Firma, Datum, Skladiste, Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT, DS_SIFRA, ObrJed, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndNivelacija_Nova(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) gives Nothing. The local only needs to
            ' exist as a ByRef target for EndNivelacija_Nova to fill.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndNivelacija_Nova(sMessage, result)
            ' Index 0 holds the returned message and index 1 the integer result. The Completed
            ' event sees this array unchanged as e.Results, so reordering it changes what its args
            ' read at each index.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Same completion pattern as above, wrapping the two-element result array in
        ''' Nivelacija_NovaCompletedEventArgs.
        ''' </summary>
        Private Sub OnNivelacija_NovaCompleted(ByVal state As Object)
            If (Not (Me.Nivelacija_NovaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Nivelacija_NovaCompleted(Me, New Nivelacija_NovaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Nivelacija_NovaAsync(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal ObrJed As String, ByVal sMessage As String)
            ' Forwards with a Nothing userState.
            Me.Nivelacija_NovaAsync(Firma, Datum, Skladiste, Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT, DS_SIFRA, ObrJed, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Nivelacija_NovaAsync(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal ObrJed As String, ByVal sMessage As String, ByVal userState As Object)
            ' Delegates are cached on first use.
            If (Me.onBeginNivelacija_NovaDelegate Is Nothing) Then
                Me.onBeginNivelacija_NovaDelegate = AddressOf Me.OnBeginNivelacija_Nova
            End If
            If (Me.onEndNivelacija_NovaDelegate Is Nothing) Then
                Me.onEndNivelacija_NovaDelegate = AddressOf Me.OnEndNivelacija_Nova
            End If
            If (Me.onNivelacija_NovaCompletedDelegate Is Nothing) Then
                Me.onNivelacija_NovaCompletedDelegate = AddressOf Me.OnNivelacija_NovaCompleted
            End If
            ' sMessage is ByVal here. It only seeds the request, and the service's reply text
            ' arrives as Results(0) in the Completed event.
            MyBase.InvokeAsync(Me.onBeginNivelacija_NovaDelegate, New Object() {Firma, Datum, Skladiste, Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT, DS_SIFRA, ObrJed, sMessage}, Me.onEndNivelacija_NovaDelegate, Me.onNivelacija_NovaCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Nivelacija_UpdateKnjigStanje(ByVal Firma As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal Sklad As Short) As String Implements LineWin.CloudRM.ICloudRM.Nivelacija_UpdateKnjigStanje
            ' Blocking call that returns the service's String reply directly. Unlike
            ' Nivelacija_Nova, it has no ByRef message parameter.
            Return MyBase.Channel.Nivelacija_UpdateKnjigStanje(Firma, ZagID, Datum, Sklad)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNivelacija_UpdateKnjigStanje(ByVal Firma As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal Sklad As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginNivelacija_UpdateKnjigStanje
            ' Begin half of the IAsyncResult pair. asyncState comes back on the returned
            ' IAsyncResult for the callback to use.
            Return MyBase.Channel.BeginNivelacija_UpdateKnjigStanje(Firma, ZagID, Datum, Sklad, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNivelacija_UpdateKnjigStanje(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndNivelacija_UpdateKnjigStanje
            ' Blocks until completion and returns the String, rethrowing any failure from the
            ' call.
            Return MyBase.Channel.EndNivelacija_UpdateKnjigStanje(result)
        End Function
        
        ''' <summary>
        ''' The four values are read in the order Nivelacija_UpdateKnjigStanjeAsync packed them:
        ''' Firma, ZagID, Datum, Sklad. Here Datum sits at index 2, not at index 1 as in
        ''' OnBeginNivelacija_Nova.
        ''' </summary>
        Private Function OnBeginNivelacija_UpdateKnjigStanje(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Datum As Date = CType(inValues(2),Date)
            ' The value was boxed from a Short by the Async overload, so this conversion gets back
            ' the same number.
            Dim Sklad As Short = CType(inValues(3),Short)
            Return Me.BeginNivelacija_UpdateKnjigStanje(Firma, ZagID, Datum, Sklad, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate for InvokeAsync. The single String result becomes element 0 of the Results
        ''' array.
        ''' </summary>
        Private Function OnEndNivelacija_UpdateKnjigStanje(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNivelacija_UpdateKnjigStanje(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Nivelacija_UpdateKnjigStanjeCompleted with the one-element Results array, but
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnNivelacija_UpdateKnjigStanjeCompleted(ByVal state As Object)
            If (Not (Me.Nivelacija_UpdateKnjigStanjeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Nivelacija_UpdateKnjigStanjeCompleted(Me, New Nivelacija_UpdateKnjigStanjeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Nivelacija_UpdateKnjigStanjeAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal Sklad As Short)
            ' Forwards with a Nothing userState.
            Me.Nivelacija_UpdateKnjigStanjeAsync(Firma, ZagID, Datum, Sklad, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Nivelacija_UpdateKnjigStanjeAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal Sklad As Short, ByVal userState As Object)
            ' Delegates are created on first use and then reused.
            If (Me.onBeginNivelacija_UpdateKnjigStanjeDelegate Is Nothing) Then
                Me.onBeginNivelacija_UpdateKnjigStanjeDelegate = AddressOf Me.OnBeginNivelacija_UpdateKnjigStanje
            End If
            If (Me.onEndNivelacija_UpdateKnjigStanjeDelegate Is Nothing) Then
                Me.onEndNivelacija_UpdateKnjigStanjeDelegate = AddressOf Me.OnEndNivelacija_UpdateKnjigStanje
            End If
            If (Me.onNivelacija_UpdateKnjigStanjeCompletedDelegate Is Nothing) Then
                Me.onNivelacija_UpdateKnjigStanjeCompletedDelegate = AddressOf Me.OnNivelacija_UpdateKnjigStanjeCompleted
            End If
            ' Argument order here (Firma, ZagID, Datum, Sklad) is what
            ' OnBeginNivelacija_UpdateKnjigStanje reads back at indexes 0 to 3.
            MyBase.InvokeAsync(Me.onBeginNivelacija_UpdateKnjigStanjeDelegate, New Object() {Firma, ZagID, Datum, Sklad}, Me.onEndNivelacija_UpdateKnjigStanjeDelegate, Me.onNivelacija_UpdateKnjigStanjeCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Report_Nivelacija(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_Nivelacija
            ' Blocking call that returns the DataSet the service produces for ZagID. xSort is
            ' passed through without any check.
            Return MyBase.Channel.Report_Nivelacija(Firma, ZagID, xSort)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_Nivelacija(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_Nivelacija
            ' Begin half of the IAsyncResult pair for Report_Nivelacija.
            Return MyBase.Channel.BeginReport_Nivelacija(Firma, ZagID, xSort, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_Nivelacija(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_Nivelacija
            ' Returns the DataSet once the operation behind result has finished, or rethrows its
            ' failure.
            Return MyBase.Channel.EndReport_Nivelacija(result)
        End Function
        
        ''' <summary>
        ''' Unpacks Firma, ZagID and xSort from indexes 0, 1 and 2, matching the array built in
        ''' Report_NivelacijaAsync.
        ''' </summary>
        Private Function OnBeginReport_Nivelacija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim xSort As String = CType(inValues(2),String)
            Return Me.BeginReport_Nivelacija(Firma, ZagID, xSort, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the DataSet as element 0 of the Results array.
        ''' </summary>
        Private Function OnEndReport_Nivelacija(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndReport_Nivelacija(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_NivelacijaCompleted only when a handler is attached, passing along the
        ''' result array, error, cancel flag and userState.
        ''' </summary>
        Private Sub OnReport_NivelacijaCompleted(ByVal state As Object)
            If (Not (Me.Report_NivelacijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_NivelacijaCompleted(Me, New Report_NivelacijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Report_NivelacijaAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String)
            ' Forwards with a Nothing userState.
            Me.Report_NivelacijaAsync(Firma, ZagID, xSort, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Report_NivelacijaAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String, ByVal userState As Object)
            ' Delegates are cached on first use.
            If (Me.onBeginReport_NivelacijaDelegate Is Nothing) Then
                Me.onBeginReport_NivelacijaDelegate = AddressOf Me.OnBeginReport_Nivelacija
            End If
            If (Me.onEndReport_NivelacijaDelegate Is Nothing) Then
                Me.onEndReport_NivelacijaDelegate = AddressOf Me.OnEndReport_Nivelacija
            End If
            If (Me.onReport_NivelacijaCompletedDelegate Is Nothing) Then
                Me.onReport_NivelacijaCompletedDelegate = AddressOf Me.OnReport_NivelacijaCompleted
            End If
            ' Three values are packed here, so OnBeginReport_Nivelacija reads indexes 0 to 2.
            MyBase.InvokeAsync(Me.onBeginReport_NivelacijaDelegate, New Object() {Firma, ZagID, xSort}, Me.onEndReport_NivelacijaDelegate, Me.onReport_NivelacijaCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Report_FaktureZPC(ByVal FirmaID As String, ByVal NaDan As Date, ByVal uProdavnici As Short) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_FaktureZPC
            ' Blocking report call. The firm is passed as FirmaID, and the Short uProdavnici goes
            ' to the service unchanged.
            Return MyBase.Channel.Report_FaktureZPC(FirmaID, NaDan, uProdavnici)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_FaktureZPC(ByVal FirmaID As String, ByVal NaDan As Date, ByVal uProdavnici As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_FaktureZPC
            ' Begin half of the IAsyncResult pair.
            Return MyBase.Channel.BeginReport_FaktureZPC(FirmaID, NaDan, uProdavnici, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_FaktureZPC(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_FaktureZPC
            ' Returns the report DataSet or rethrows the failure of the call.
            Return MyBase.Channel.EndReport_FaktureZPC(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, NaDan and uProdavnici from indexes 0, 1 and 2 of the array built by
        ''' Report_FaktureZPCAsync.
        ''' </summary>
        Private Function OnBeginReport_FaktureZPC(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NaDan As Date = CType(inValues(1),Date)
            Dim uProdavnici As Short = CType(inValues(2),Short)
            Return Me.BeginReport_FaktureZPC(FirmaID, NaDan, uProdavnici, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet becomes element 0 of the Results array.
        ''' </summary>
        Private Function OnEndReport_FaktureZPC(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndReport_FaktureZPC(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_FaktureZPCCompleted when at least one handler is attached.
        ''' </summary>
        Private Sub OnReport_FaktureZPCCompleted(ByVal state As Object)
            If (Not (Me.Report_FaktureZPCCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_FaktureZPCCompleted(Me, New Report_FaktureZPCCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Report_FaktureZPCAsync(ByVal FirmaID As String, ByVal NaDan As Date, ByVal uProdavnici As Short)
            ' Forwards with a Nothing userState.
            Me.Report_FaktureZPCAsync(FirmaID, NaDan, uProdavnici, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Report_FaktureZPCAsync(ByVal FirmaID As String, ByVal NaDan As Date, ByVal uProdavnici As Short, ByVal userState As Object)
            ' Delegates are created on first use and then reused.
            If (Me.onBeginReport_FaktureZPCDelegate Is Nothing) Then
                Me.onBeginReport_FaktureZPCDelegate = AddressOf Me.OnBeginReport_FaktureZPC
            End If
            If (Me.onEndReport_FaktureZPCDelegate Is Nothing) Then
                Me.onEndReport_FaktureZPCDelegate = AddressOf Me.OnEndReport_FaktureZPC
            End If
            If (Me.onReport_FaktureZPCCompletedDelegate Is Nothing) Then
                Me.onReport_FaktureZPCCompletedDelegate = AddressOf Me.OnReport_FaktureZPCCompleted
            End If
            ' Packs the three arguments in the order OnBeginReport_FaktureZPC expects.
            MyBase.InvokeAsync(Me.onBeginReport_FaktureZPCDelegate, New Object() {FirmaID, NaDan, uProdavnici}, Me.onEndReport_FaktureZPCDelegate, Me.onReport_FaktureZPCCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function XML_RM_Export(ByVal request As LineWin.CloudRM.XML_RM_ExportRequest) As LineWin.CloudRM.XML_RM_ExportResponse Implements LineWin.CloudRM.ICloudRM.XML_RM_Export
            ' Interface implementation that takes the request wrapper directly. The public
            ' overload below is the simpler entry point.
            Return MyBase.Channel.XML_RM_Export(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload: it fills a new XML_RM_ExportRequest with the two values and
        ''' returns just the byte array from the response.
        ''' </summary>
        Public Function XML_RM_Export(ByVal FirmaID As String, ByVal ZagID As Integer) As Byte()
            Dim inValue As LineWin.CloudRM.XML_RM_ExportRequest = New LineWin.CloudRM.XML_RM_ExportRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' The call goes through the ICloudRM interface, so it lands on the request-taking
            ' implementation above and then on the channel.
            Dim retVal As LineWin.CloudRM.XML_RM_ExportResponse = CType(Me,LineWin.CloudRM.ICloudRM).XML_RM_Export(inValue)
            ' Only the XML_RM_ExportResult field is returned. Any other content of the response
            ' wrapper is not passed on.
            Return retVal.XML_RM_ExportResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginXML_RM_Export(ByVal request As LineWin.CloudRM.XML_RM_ExportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginXML_RM_Export
            ' Begin half of the IAsyncResult pair, taking the request wrapper.
            Return MyBase.Channel.BeginXML_RM_Export(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the blocking overload, then starts the call through the
        ''' interface implementation. OnBeginXML_RM_Export uses this overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginXML_RM_Export(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.XML_RM_ExportRequest = New LineWin.CloudRM.XML_RM_ExportRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginXML_RM_Export(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloudRM_ICloudRM_EndXML_RM_Export(ByVal result As System.IAsyncResult) As LineWin.CloudRM.XML_RM_ExportResponse Implements LineWin.CloudRM.ICloudRM.EndXML_RM_Export
            ' This implementation carries a different name because a second public
            ' EndXML_RM_Export taking only an IAsyncResult would differ from the Byte() version
            ' only in its return type, which VB cannot overload. Callers reach it through the
            ' ICloudRM cast.
            Return MyBase.Channel.EndXML_RM_Export(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndXML_RM_Export(ByVal result As System.IAsyncResult) As Byte()
            ' Ends the call through the interface to get the response wrapper, then unwraps it
            ' into the byte array.
            Dim retVal As LineWin.CloudRM.XML_RM_ExportResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndXML_RM_Export(result)
            Return retVal.XML_RM_ExportResult
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and ZagID from index 1, then goes through the convenience
        ''' Begin overload so the request wrapper is built there.
        ''' </summary>
        Private Function OnBeginXML_RM_Export(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginXML_RM_Export(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the Byte() version of EndXML_RM_Export, so e.Results(0) in the Completed event
        ''' holds the exported bytes, not the response wrapper.
        ''' </summary>
        Private Function OnEndXML_RM_Export(ByVal result As System.IAsyncResult) As Object()
            Dim retVal() As Byte = Me.EndXML_RM_Export(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises XML_RM_ExportCompleted with the one-element result array when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnXML_RM_ExportCompleted(ByVal state As Object)
            If (Not (Me.XML_RM_ExportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent XML_RM_ExportCompleted(Me, New XML_RM_ExportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub XML_RM_ExportAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            ' Forwards with a Nothing userState.
            Me.XML_RM_ExportAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub XML_RM_ExportAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            ' Delegates are cached on first use.
            If (Me.onBeginXML_RM_ExportDelegate Is Nothing) Then
                Me.onBeginXML_RM_ExportDelegate = AddressOf Me.OnBeginXML_RM_Export
            End If
            If (Me.onEndXML_RM_ExportDelegate Is Nothing) Then
                Me.onEndXML_RM_ExportDelegate = AddressOf Me.OnEndXML_RM_Export
            End If
            If (Me.onXML_RM_ExportCompletedDelegate Is Nothing) Then
                Me.onXML_RM_ExportCompletedDelegate = AddressOf Me.OnXML_RM_ExportCompleted
            End If
            ' Packs FirmaID and ZagID in the order OnBeginXML_RM_Export reads them.
            MyBase.InvokeAsync(Me.onBeginXML_RM_ExportDelegate, New Object() {FirmaID, ZagID}, Me.onEndXML_RM_ExportDelegate, Me.onXML_RM_ExportCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function XML_RM_Import(ByVal request As LineWin.CloudRM.XML_RM_ImportRequest) As LineWin.CloudRM.XML_RM_ImportResponse Implements LineWin.CloudRM.ICloudRM.XML_RM_Import
            ' Interface implementation that takes the import request wrapper directly.
            Return MyBase.Channel.XML_RM_Import(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload: it wraps FirmaID and the byte array into an XML_RM_ImportRequest
        ''' and returns the service's String reply.
        ''' </summary>
        Public Function XML_RM_Import(ByVal FirmaID As String, ByVal data() As Byte) As String
            Dim inValue As LineWin.CloudRM.XML_RM_ImportRequest = New LineWin.CloudRM.XML_RM_ImportRequest()
            inValue.FirmaID = FirmaID
            ' The array reference is stored in the request as is. The bytes are read when the
            ' message is serialized.
            inValue.data = data
            ' Goes through ICloudRM so the request-taking implementation above handles the call.
            Dim retVal As LineWin.CloudRM.XML_RM_ImportResponse = CType(Me,LineWin.CloudRM.ICloudRM).XML_RM_Import(inValue)
            Return retVal.XML_RM_ImportResult
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginXML_RM_Import(ByVal request As LineWin.CloudRM.XML_RM_ImportRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginXML_RM_Import
            ' Begin half of the IAsyncResult pair, taking the request wrapper.
            Return MyBase.Channel.BeginXML_RM_Import(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the import request from the two values and starts the call through the interface.
        ''' OnBeginXML_RM_Import uses this overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginXML_RM_Import(ByVal FirmaID As String, ByVal data() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.XML_RM_ImportRequest = New LineWin.CloudRM.XML_RM_ImportRequest()
            inValue.FirmaID = FirmaID
            inValue.data = data
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginXML_RM_Import(inValue, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloudRM_ICloudRM_EndXML_RM_Import(ByVal result As System.IAsyncResult) As LineWin.CloudRM.XML_RM_ImportResponse Implements LineWin.CloudRM.ICloudRM.EndXML_RM_Import
            ' This name also avoids a clash with the public EndXML_RM_Import, which takes the same
            ' single parameter and differs only in its return type.
            Return MyBase.Channel.EndXML_RM_Import(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndXML_RM_Import(ByVal result As System.IAsyncResult) As String
            ' Ends the call through the interface, then returns only the XML_RM_ImportResult
            ' string.
            Dim retVal As LineWin.CloudRM.XML_RM_ImportResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndXML_RM_Import(result)
            Return retVal.XML_RM_ImportResult
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and the byte array from index 1 of the array built by
        ''' XML_RM_ImportAsync.
        ''' </summary>
        Private Function OnBeginXML_RM_Import(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' CType to Byte() gets back the same array reference that was boxed, without copying
            ' it.
            Dim data() As Byte = CType(inValues(1),Byte())
            Return Me.BeginXML_RM_Import(FirmaID, data, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the String-returning End, so e.Results(0) holds the reply text.
        ''' </summary>
        Private Function OnEndXML_RM_Import(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndXML_RM_Import(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises XML_RM_ImportCompleted when at least one handler is attached.
        ''' </summary>
        Private Sub OnXML_RM_ImportCompleted(ByVal state As Object)
            If (Not (Me.XML_RM_ImportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent XML_RM_ImportCompleted(Me, New XML_RM_ImportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub XML_RM_ImportAsync(ByVal FirmaID As String, ByVal data() As Byte)
            ' Forwards with a Nothing userState.
            Me.XML_RM_ImportAsync(FirmaID, data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub XML_RM_ImportAsync(ByVal FirmaID As String, ByVal data() As Byte, ByVal userState As Object)
            ' Delegates are created on first use and then reused.
            If (Me.onBeginXML_RM_ImportDelegate Is Nothing) Then
                Me.onBeginXML_RM_ImportDelegate = AddressOf Me.OnBeginXML_RM_Import
            End If
            If (Me.onEndXML_RM_ImportDelegate Is Nothing) Then
                Me.onEndXML_RM_ImportDelegate = AddressOf Me.OnEndXML_RM_Import
            End If
            If (Me.onXML_RM_ImportCompletedDelegate Is Nothing) Then
                Me.onXML_RM_ImportCompletedDelegate = AddressOf Me.OnXML_RM_ImportCompleted
            End If
            ' The byte array is carried at index 1 of the argument array until
            ' OnBeginXML_RM_Import unpacks it.
            MyBase.InvokeAsync(Me.onBeginXML_RM_ImportDelegate, New Object() {FirmaID, data}, Me.onEndXML_RM_ImportDelegate, Me.onXML_RM_ImportCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Inventura_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal ObrJed As String, ByVal SamoStanje As Boolean, ByVal PostaviInvNaNula As Boolean, ByVal VD As Short, ByRef sMessage As String) As Integer Implements LineWin.CloudRM.ICloudRM.Inventura_Nova
            ' Blocking call that forwards all ten arguments in order. sMessage is ByRef and
            ' receives the service's reply text, while the integer result is returned.
            Return MyBase.Channel.Inventura_Nova(Firma, Datum, Skladiste, Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT, DS_SIFRA, ObrJed, SamoStanje, PostaviInvNaNula, VD, sMessage)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInventura_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal ObrJed As String, ByVal SamoStanje As Boolean, ByVal PostaviInvNaNula As Boolean, ByVal VD As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginInventura_Nova
            ' As with BeginNivelacija_Nova, the sMessage given here is only sent. The reply text
            ' is delivered through EndInventura_Nova.
            Return MyBase.Channel.BeginInventura_Nova(Firma, Datum, Skladiste, Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT, DS_SIFRA, ObrJed, SamoStanje, PostaviInvNaNula, VD, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndInventura_Nova(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndInventura_Nova
            ' Blocks until the call behind result completes, fills sMessage with the returned
            ' text, and returns the integer result or rethrows the failure.
            Return MyBase.Channel.EndInventura_Nova(sMessage, result)
        End Function
    End Class
    
End Namespace
