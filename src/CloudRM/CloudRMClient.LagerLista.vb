' Exposes remote stock and inventory report operations of the ICloudRM service contract on a WCF
' client. Each operation can be reached in up to three ways: a synchronous call forwarded to the
' channel, a Begin/End pair in the IAsyncResult pattern, and an XAsync method that raises an
' XCompleted event. For the event form, XAsync caches three delegates on the instance and passes
' them, with an object array of the arguments, to ClientBase.InvokeAsync. OnBeginX unpacks that
' array by position and calls BeginX; OnEndX calls EndX and packs the out-values and the return
' value into a results array; OnXCompleted wraps that array in event args. Array positions are the
' only link between these steps, so packing and unpacking must change together.
' Report_LagerLista_Byte also has overloads that copy plain arguments into a request wrapper
' object and read results back out of a response wrapper object.
Option Strict On
Option Explicit On


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Begin step for the event form of Inventura_Nova. InvokeAsync calls it with the array
        ''' built in Inventura_NovaAsync, and each index here must match that array's order. For
        ''' example, Skladiste and Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT are both Short at
        ''' indices 2 and 3. If their order were swapped in only one place, no cast would fail, and
        ''' the two values would silently trade places on the wire.
        ''' </summary>
        Private Function OnBeginInventura_Nova(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Datum As Date = CType(inValues(1),Date)
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short = CType(inValues(3),Short)
            ' Index 4 holds a DataSet. A shift in the packing order would put a Short or a String
            ' here, and the CType would then throw at runtime instead of at compile time.
            Dim DS_SIFRA As Global.System.Data.DataSet = CType(inValues(4),Global.System.Data.DataSet)
            Dim ObrJed As String = CType(inValues(5),String)
            Dim SamoStanje As Boolean = CType(inValues(6),Boolean)
            Dim PostaviInvNaNula As Boolean = CType(inValues(7),Boolean)
            Dim VD As Short = CType(inValues(8),Short)
            Dim sMessage As String = CType(inValues(9),String)
            ' Any change BeginInventura_Nova makes to sMessage lands in this local and is dropped.
            ' The message that comes back to the caller is read only in OnEndInventura_Nova.
            Return Me.BeginInventura_Nova(Firma, Datum, Skladiste, Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT, DS_SIFRA, ObrJed, SamoStanje, PostaviInvNaNula, VD, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this End step once the call finishes. Its array becomes e.Results in
        ''' the completed event. Out-values come first and the return value comes last, here
        ''' {sMessage, retVal}, and the event args built from that array depend on this order.
        ''' </summary>
        Private Function OnEndInventura_Nova(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default value, which is Nothing
            ' for String. It exists only so the variable is assigned before EndInventura_Nova
            ' overwrites it through its ByRef parameter.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndInventura_Nova(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion step, invoked by InvokeAsync after the End step. InvokeAsync routes it
        ''' through the AsyncOperation created for the call, so in a UI app the event is raised on
        ''' the thread that started the call.
        ''' </summary>
        Private Sub OnInventura_NovaCompleted(ByVal state As Object)
            ' Inventura_NovaCompletedEvent is the hidden backing field of the event. When no
            ' handler is attached, the results and any error in e are discarded without notice.
            If (Not (Me.Inventura_NovaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' e.Results is the array from OnEndInventura_Nova. When the call failed or was
                ' cancelled, e.Error or e.Cancelled carry that outcome instead of results.
                RaiseEvent Inventura_NovaCompleted(Me, New Inventura_NovaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload for callers that do not need to tell concurrent calls apart; it
        ''' passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Inventura_NovaAsync(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As Global.System.Data.DataSet, ByVal ObrJed As String, ByVal SamoStanje As Boolean, ByVal PostaviInvNaNula As Boolean, ByVal VD As Short, ByVal sMessage As String)
            Me.Inventura_NovaAsync(Firma, Datum, Skladiste, Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT, DS_SIFRA, ObrJed, SamoStanje, PostaviInvNaNula, VD, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts Inventura_Nova without blocking and returns at once; the result arrives only
        ''' through the Inventura_NovaCompleted event. sMessage is passed by value here, so the
        ''' caller's variable is never updated; the returned message appears in the event's results.
        ''' </summary>
        Public Overloads Sub Inventura_NovaAsync(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As Global.System.Data.DataSet, ByVal ObrJed As String, ByVal SamoStanje As Boolean, ByVal PostaviInvNaNula As Boolean, ByVal VD As Short, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegates are created on first use and then reused by every later call on
            ' this client instance, so repeated calls do not allocate new delegates.
            If (Me.onBeginInventura_NovaDelegate Is Nothing) Then
                Me.onBeginInventura_NovaDelegate = AddressOf Me.OnBeginInventura_Nova
            End If
            If (Me.onEndInventura_NovaDelegate Is Nothing) Then
                Me.onEndInventura_NovaDelegate = AddressOf Me.OnEndInventura_Nova
            End If
            If (Me.onInventura_NovaCompletedDelegate Is Nothing) Then
                Me.onInventura_NovaCompletedDelegate = AddressOf Me.OnInventura_NovaCompleted
            End If
            ' The array order set here (Firma at 0 through sMessage at 9) is the order
            ' OnBeginInventura_Nova reads back. userState is handed back unchanged in the
            ' completed event.
            MyBase.InvokeAsync(Me.onBeginInventura_NovaDelegate, New Object() {Firma, Datum, Skladiste, Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT, DS_SIFRA, ObrJed, SamoStanje, PostaviInvNaNula, VD, sMessage}, Me.onEndInventura_NovaDelegate, Me.onInventura_NovaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that goes straight to the channel. Because sMessage is ByRef, the
        ''' service's message is written back into the caller's variable when the call returns.
        ''' </summary>
        Public Function Report_Inventura(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String, ByVal VD As Short, ByVal GK As Short, ByVal GNC As Short, ByVal Vrsta_0Inv_1Raz_2Niv As Short, ByVal DS_Stavke As Global.System.Data.DataSet, ByVal bPoGrupama As Boolean, ByRef sMessage As String) As Global.System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_Inventura
            Return MyBase.Channel.Report_Inventura(Firma, ZagID, xSort, VD, GK, GNC, Vrsta_0Inv_1Raz_2Niv, DS_Stavke, bPoGrupama, sMessage)
        End Function
        
        ''' <summary>
        ''' The Advanced browsable state hides this APM member from ordinary IntelliSense lists but
        ''' keeps it callable. The IAsyncResult it returns must later be passed to
        ''' EndReport_Inventura.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_Inventura(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String, ByVal VD As Short, ByVal GK As Short, ByVal GNC As Short, ByVal Vrsta_0Inv_1Raz_2Niv As Short, ByVal DS_Stavke As Global.System.Data.DataSet, ByVal bPoGrupama As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_Inventura
            Return MyBase.Channel.BeginReport_Inventura(Firma, ZagID, xSort, VD, GK, GNC, Vrsta_0Inv_1Raz_2Niv, DS_Stavke, bPoGrupama, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginReport_Inventura. It blocks until that call finishes
        ''' and delivers the service's message through sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_Inventura(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Global.System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_Inventura
            Return MyBase.Channel.EndReport_Inventura(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the ten-element array from Report_InventuraAsync in the same order it was
        ''' packed. ZagID is the only Integer; the Shorts VD, GK, GNC and Vrsta_0Inv_1Raz_2Niv at
        ''' indices 3 to 6 could be mixed up without any cast error.
        ''' </summary>
        Private Function OnBeginReport_Inventura(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim xSort As String = CType(inValues(2),String)
            Dim VD As Short = CType(inValues(3),Short)
            Dim GK As Short = CType(inValues(4),Short)
            Dim GNC As Short = CType(inValues(5),Short)
            Dim Vrsta_0Inv_1Raz_2Niv As Short = CType(inValues(6),Short)
            Dim DS_Stavke As Global.System.Data.DataSet = CType(inValues(7),Global.System.Data.DataSet)
            Dim bPoGrupama As Boolean = CType(inValues(8),Boolean)
            ' Because CType converts a boxed value, the Nothing value that Report_InventuraAsync
            ' may pass for sMessage arrives here as Nothing without error.
            Dim sMessage As String = CType(inValues(9),String)
            Return Me.BeginReport_Inventura(Firma, ZagID, xSort, VD, GK, GNC, Vrsta_0Inv_1Raz_2Niv, DS_Stavke, bPoGrupama, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results array {sMessage, retVal}: index 0 is the service message and index 1 is the
        ''' report DataSet. Report_InventuraCompletedEventArgs receives it in that order.
        ''' </summary>
        Private Function OnEndReport_Inventura(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Global.System.Data.DataSet = Me.EndReport_Inventura(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_InventuraCompleted only when a handler is attached; otherwise the finished
        ''' call's data and any error are dropped.
        ''' </summary>
        Private Sub OnReport_InventuraCompleted(ByVal state As Object)
            If (Not (Me.Report_InventuraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_InventuraCompleted(Me, New Report_InventuraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that starts Report_Inventura with no userState.
        ''' </summary>
        Public Overloads Sub Report_InventuraAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String, ByVal VD As Short, ByVal GK As Short, ByVal GNC As Short, ByVal Vrsta_0Inv_1Raz_2Niv As Short, ByVal DS_Stavke As Global.System.Data.DataSet, ByVal bPoGrupama As Boolean, ByVal sMessage As String)
            Me.Report_InventuraAsync(Firma, ZagID, xSort, VD, GK, GNC, Vrsta_0Inv_1Raz_2Niv, DS_Stavke, bPoGrupama, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point for Report_Inventura. It fills the three cached delegates on
        ''' first use and queues the call. Calls made before earlier ones finish each raise their
        ''' own completed event, and a userState value is the way to tell them apart.
        ''' </summary>
        Public Overloads Sub Report_InventuraAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal xSort As String, ByVal VD As Short, ByVal GK As Short, ByVal GNC As Short, ByVal Vrsta_0Inv_1Raz_2Niv As Short, ByVal DS_Stavke As Global.System.Data.DataSet, ByVal bPoGrupama As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_InventuraDelegate Is Nothing) Then
                Me.onBeginReport_InventuraDelegate = AddressOf Me.OnBeginReport_Inventura
            End If
            If (Me.onEndReport_InventuraDelegate Is Nothing) Then
                Me.onEndReport_InventuraDelegate = AddressOf Me.OnEndReport_Inventura
            End If
            If (Me.onReport_InventuraCompletedDelegate Is Nothing) Then
                Me.onReport_InventuraCompletedDelegate = AddressOf Me.OnReport_InventuraCompleted
            End If
            ' The packing order here must mirror the indices in OnBeginReport_Inventura; any
            ' reorder must be made in both places.
            MyBase.InvokeAsync(Me.onBeginReport_InventuraDelegate, New Object() {Firma, ZagID, xSort, VD, GK, GNC, Vrsta_0Inv_1Raz_2Niv, DS_Stavke, bPoGrupama, sMessage}, Me.onEndReport_InventuraDelegate, Me.onReport_InventuraCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous stock-card report; it forwards all arguments to the channel, and the ByRef
        ''' sMessage is filled in when the call returns.
        ''' </summary>
        Public Function Report_KarticaRM(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByRef sMessage As String) As Global.System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_KarticaRM
            Return MyBase.Channel.Report_KarticaRM(Firma, Sifra, Skladiste, WithDnevna, Jezik, Datum, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts Report_KarticaRM in the IAsyncResult pattern. Pair each call with exactly one
        ''' EndReport_KarticaRM using the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_KarticaRM(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_KarticaRM
            Return MyBase.Channel.BeginReport_KarticaRM(Firma, Sifra, Skladiste, WithDnevna, Jezik, Datum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a Report_KarticaRM call; sMessage receives the service message and the DataSet is
        ''' returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_KarticaRM(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Global.System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_KarticaRM
            Return MyBase.Channel.EndReport_KarticaRM(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads seven positions from the array built in Report_KarticaRMAsync. Firma, Sifra and
        ''' Jezik are all Strings at 0, 1 and 4, so a packing mismatch among them would go
        ''' undetected.
        ''' </summary>
        Private Function OnBeginReport_KarticaRM(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim WithDnevna As Boolean = CType(inValues(3),Boolean)
            Dim Jezik As String = CType(inValues(4),String)
            Dim Datum As Date = CType(inValues(5),Date)
            ' The local sMessage is passed ByRef to BeginReport_KarticaRM, but no value set on it
            ' at this stage reaches the caller.
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginReport_KarticaRM(Firma, Sifra, Skladiste, WithDnevna, Jezik, Datum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs {sMessage, retVal} for the completed event, keeping the message-first, result-last
        ''' order used by every End step in this class.
        ''' </summary>
        Private Function OnEndReport_KarticaRM(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Global.System.Data.DataSet = Me.EndReport_KarticaRM(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the outcome of Report_KarticaRM to subscribers. It does nothing when none are
        ''' attached.
        ''' </summary>
        Private Sub OnReport_KarticaRMCompleted(ByVal state As Object)
            If (Not (Me.Report_KarticaRMCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_KarticaRMCompleted(Me, New Report_KarticaRMCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub Report_KarticaRMAsync(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByVal sMessage As String)
            Me.Report_KarticaRMAsync(Firma, Sifra, Skladiste, WithDnevna, Jezik, Datum, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues Report_KarticaRM through InvokeAsync after creating its delegates on first use.
        ''' It returns before the service replies.
        ''' </summary>
        Public Overloads Sub Report_KarticaRMAsync(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_KarticaRMDelegate Is Nothing) Then
                Me.onBeginReport_KarticaRMDelegate = AddressOf Me.OnBeginReport_KarticaRM
            End If
            If (Me.onEndReport_KarticaRMDelegate Is Nothing) Then
                Me.onEndReport_KarticaRMDelegate = AddressOf Me.OnEndReport_KarticaRM
            End If
            If (Me.onReport_KarticaRMCompletedDelegate Is Nothing) Then
                Me.onReport_KarticaRMCompletedDelegate = AddressOf Me.OnReport_KarticaRMCompleted
            End If
            ' Seven-element array: Firma, Sifra, Skladiste, WithDnevna, Jezik, Datum, sMessage,
            ' matching indices 0 to 6 in OnBeginReport_KarticaRM.
            MyBase.InvokeAsync(Me.onBeginReport_KarticaRMDelegate, New Object() {Firma, Sifra, Skladiste, WithDnevna, Jezik, Datum, sMessage}, Me.onEndReport_KarticaRMDelegate, Me.onReport_KarticaRMCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous stock-list report with twelve input values and a ByRef message. The DataSet
        ''' comes straight from the channel.
        ''' </summary>
        Public Function Report_LagerLista(ByVal FirmaID As String, ByVal Sklad As Short, ByVal NizGrupa As String, ByVal WithDnevna As Boolean, ByVal SamoSaStanjem As Short, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date, ByVal VrstaCijene As Short, ByVal VrstaJM As Short, ByVal ImaLicencuLom As Short, ByVal Grupa_Proizvodjac As Short, ByVal VPCBruto As Short, ByRef sMessage As String) As Global.System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_LagerLista
            Return MyBase.Channel.Report_LagerLista(FirmaID, Sklad, NizGrupa, WithDnevna, SamoSaStanjem, SortPoNazivu, NaDan, VrstaCijene, VrstaJM, ImaLicencuLom, Grupa_Proizvodjac, VPCBruto, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the APM pair for Report_LagerLista; the message is delivered by
        ''' EndReport_LagerLista, not through this call's sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_LagerLista(ByVal FirmaID As String, ByVal Sklad As Short, ByVal NizGrupa As String, ByVal WithDnevna As Boolean, ByVal SamoSaStanjem As Short, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date, ByVal VrstaCijene As Short, ByVal VrstaJM As Short, ByVal ImaLicencuLom As Short, ByVal Grupa_Proizvodjac As Short, ByVal VPCBruto As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_LagerLista
            Return MyBase.Channel.BeginReport_LagerLista(FirmaID, Sklad, NizGrupa, WithDnevna, SamoSaStanjem, SortPoNazivu, NaDan, VrstaCijene, VrstaJM, ImaLicencuLom, Grupa_Proizvodjac, VPCBruto, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching BeginReport_LagerLista call finishes, then returns its DataSet
        ''' and message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_LagerLista(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Global.System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_LagerLista
            Return MyBase.Channel.EndReport_LagerLista(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Thirteen positions, 0 to 12, must line up with Report_LagerListaAsync. Seven of them are
        ''' Shorts, so positional mistakes here are the easiest to make and the hardest to detect.
        ''' </summary>
        Private Function OnBeginReport_LagerLista(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sklad As Short = CType(inValues(1),Short)
            Dim NizGrupa As String = CType(inValues(2),String)
            Dim WithDnevna As Boolean = CType(inValues(3),Boolean)
            Dim SamoSaStanjem As Short = CType(inValues(4),Short)
            Dim SortPoNazivu As Boolean = CType(inValues(5),Boolean)
            Dim NaDan As Date = CType(inValues(6),Date)
            Dim VrstaCijene As Short = CType(inValues(7),Short)
            Dim VrstaJM As Short = CType(inValues(8),Short)
            Dim ImaLicencuLom As Short = CType(inValues(9),Short)
            Dim Grupa_Proizvodjac As Short = CType(inValues(10),Short)
            Dim VPCBruto As Short = CType(inValues(11),Short)
            ' sMessage is the last element, at index 12; adding a parameter before it shifts this
            ' index.
            Dim sMessage As String = CType(inValues(12),String)
            Return Me.BeginReport_LagerLista(FirmaID, Sklad, NizGrupa, WithDnevna, SamoSaStanjem, SortPoNazivu, NaDan, VrstaCijene, VrstaJM, ImaLicencuLom, Grupa_Proizvodjac, VPCBruto, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds {sMessage, retVal}, the array surfaced as e.Results in
        ''' Report_LagerListaCompleted.
        ''' </summary>
        Private Function OnEndReport_LagerLista(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Global.System.Data.DataSet = Me.EndReport_LagerLista(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_LagerListaCompleted when a handler is attached; results arrive on the
        ''' context captured when the call was queued.
        ''' </summary>
        Private Sub OnReport_LagerListaCompleted(ByVal state As Object)
            If (Not (Me.Report_LagerListaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_LagerListaCompleted(Me, New Report_LagerListaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Report_LagerLista without a userState.
        ''' </summary>
        Public Overloads Sub Report_LagerListaAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal NizGrupa As String, ByVal WithDnevna As Boolean, ByVal SamoSaStanjem As Short, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date, ByVal VrstaCijene As Short, ByVal VrstaJM As Short, ByVal ImaLicencuLom As Short, ByVal Grupa_Proizvodjac As Short, ByVal VPCBruto As Short, ByVal sMessage As String)
            Me.Report_LagerListaAsync(FirmaID, Sklad, NizGrupa, WithDnevna, SamoSaStanjem, SortPoNazivu, NaDan, VrstaCijene, VrstaJM, ImaLicencuLom, Grupa_Proizvodjac, VPCBruto, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based Report_LagerLista. It lazily creates the Begin, End and Completed delegates,
        ''' then packs its arguments into a thirteen-element array for InvokeAsync.
        ''' </summary>
        Public Overloads Sub Report_LagerListaAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal NizGrupa As String, ByVal WithDnevna As Boolean, ByVal SamoSaStanjem As Short, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date, ByVal VrstaCijene As Short, ByVal VrstaJM As Short, ByVal ImaLicencuLom As Short, ByVal Grupa_Proizvodjac As Short, ByVal VPCBruto As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_LagerListaDelegate Is Nothing) Then
                Me.onBeginReport_LagerListaDelegate = AddressOf Me.OnBeginReport_LagerLista
            End If
            If (Me.onEndReport_LagerListaDelegate Is Nothing) Then
                Me.onEndReport_LagerListaDelegate = AddressOf Me.OnEndReport_LagerLista
            End If
            If (Me.onReport_LagerListaCompletedDelegate Is Nothing) Then
                Me.onReport_LagerListaCompletedDelegate = AddressOf Me.OnReport_LagerListaCompleted
            End If
            ' The packing order must match OnBeginReport_LagerLista exactly; otherwise same-typed
            ' Short values land in the wrong parameters.
            MyBase.InvokeAsync(Me.onBeginReport_LagerListaDelegate, New Object() {FirmaID, Sklad, NizGrupa, WithDnevna, SamoSaStanjem, SortPoNazivu, NaDan, VrstaCijene, VrstaJM, ImaLicencuLom, Grupa_Proizvodjac, VPCBruto, sMessage}, Me.onEndReport_LagerListaDelegate, Me.onReport_LagerListaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-level member that takes and returns wrapper objects; it is the one the
        ''' unwrapped overload below reaches through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Report_LagerLista_Byte(ByVal request As LineWin.CloudRM.Report_LagerLista_ByteRequest) As LineWin.CloudRM.Report_LagerLista_ByteResponse Implements LineWin.CloudRM.ICloudRM.Report_LagerLista_Byte
            Return MyBase.Channel.Report_LagerLista_Byte(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped form of Report_LagerLista_Byte. It copies every argument into a
        ''' Report_LagerLista_ByteRequest, sends it, then copies isZIP and sMessage from the
        ''' response back into the caller's ByRef variables. The report comes back as a byte array
        ''' rather than a DataSet.
        ''' </summary>
        Public Function Report_LagerLista_Byte(ByVal FirmaID As String, ByVal Sklad As Short, ByVal NizGrupa As String, ByVal WithDnevna As Boolean, ByVal SamoSaStanjem As Short, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date, ByVal VrstaCijene As Short, ByVal VrstaJM As Short, ByVal ImaLicencuLom As Short, ByVal Grupa_Proizvodjac As Short, ByVal VPCBruto As Short, ByRef isZIP As Boolean, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRM.Report_LagerLista_ByteRequest = New LineWin.CloudRM.Report_LagerLista_ByteRequest()
            inValue.FirmaID = FirmaID
            inValue.Sklad = Sklad
            inValue.NizGrupa = NizGrupa
            inValue.WithDnevna = WithDnevna
            inValue.SamoSaStanjem = SamoSaStanjem
            inValue.SortPoNazivu = SortPoNazivu
            inValue.NaDan = NaDan
            inValue.VrstaCijene = VrstaCijene
            inValue.VrstaJM = VrstaJM
            inValue.ImaLicencuLom = ImaLicencuLom
            inValue.Grupa_Proizvodjac = Grupa_Proizvodjac
            inValue.VPCBruto = VPCBruto
            ' isZIP travels in both directions: the caller's value is sent in the request, and the
            ' response's value replaces it afterward, so the two can differ.
            inValue.isZIP = isZIP
            inValue.sMessage = sMessage
            ' The cast to ICloudRM routes the call through the interface member, which forwards
            ' the wrapper to the channel.
            Dim retVal As LineWin.CloudRM.Report_LagerLista_ByteResponse = CType(Me,LineWin.CloudRM.ICloudRM).Report_LagerLista_Byte(inValue)
            ' The response values overwrite the caller's isZIP and sMessage only after the call
            ' succeeds; if it throws, the caller's variables keep their old values.
            isZIP = retVal.isZIP
            sMessage = retVal.sMessage
            ' Report_LagerLista_ByteResult holds the report payload. It is returned as is, and
            ' isZIP is the flag that comes with it.
            Return retVal.Report_LagerLista_ByteResult
        End Function
        
        ''' <summary>
        ''' APM Begin taking a ready-made request wrapper; it forwards it to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_LagerLista_Byte(ByVal request As LineWin.CloudRM.Report_LagerLista_ByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_LagerLista_Byte
            Return MyBase.Channel.BeginReport_LagerLista_Byte(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request wrapper from plain arguments, as the synchronous overload does. Here
        ''' isZIP and sMessage are ByVal, because their returned values are delivered by
        ''' EndReport_LagerLista_Byte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_LagerLista_Byte(ByVal FirmaID As String, ByVal Sklad As Short, ByVal NizGrupa As String, ByVal WithDnevna As Boolean, ByVal SamoSaStanjem As Short, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date, ByVal VrstaCijene As Short, ByVal VrstaJM As Short, ByVal ImaLicencuLom As Short, ByVal Grupa_Proizvodjac As Short, ByVal VPCBruto As Short, ByVal isZIP As Boolean, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.Report_LagerLista_ByteRequest = New LineWin.CloudRM.Report_LagerLista_ByteRequest()
            inValue.FirmaID = FirmaID
            inValue.Sklad = Sklad
            inValue.NizGrupa = NizGrupa
            inValue.WithDnevna = WithDnevna
            inValue.SamoSaStanjem = SamoSaStanjem
            inValue.SortPoNazivu = SortPoNazivu
            inValue.NaDan = NaDan
            inValue.VrstaCijene = VrstaCijene
            inValue.VrstaJM = VrstaJM
            inValue.ImaLicencuLom = ImaLicencuLom
            inValue.Grupa_Proizvodjac = Grupa_Proizvodjac
            inValue.VPCBruto = VPCBruto
            inValue.isZIP = isZIP
            inValue.sMessage = sMessage
            ' Goes through the interface member so the request takes the same path as callers that
            ' build the wrapper themselves.
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginReport_LagerLista_Byte(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw response wrapper; callers then read isZIP, sMessage and the byte array
        ''' from it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_LagerLista_Byte(ByVal result As System.IAsyncResult) As LineWin.CloudRM.Report_LagerLista_ByteResponse Implements LineWin.CloudRM.ICloudRM.EndReport_LagerLista_Byte
            Return MyBase.Channel.EndReport_LagerLista_Byte(result)
        End Function
        
        ''' <summary>
        ''' Unwrapped End. The Out attributes mark isZIP and sMessage as output-only, so their
        ''' incoming values are ignored and replaced by the response's values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_LagerLista_Byte(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef isZIP As Boolean, <System.Runtime.InteropServices.Out()> ByRef sMessage As String) As Byte()
            ' Ends the call through the interface member, then splits the response into the two
            ' out-values and the returned bytes.
            Dim retVal As LineWin.CloudRM.Report_LagerLista_ByteResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndReport_LagerLista_Byte(result)
            isZIP = retVal.isZIP
            sMessage = retVal.sMessage
            Return retVal.Report_LagerLista_ByteResult
        End Function
        
        ''' <summary>
        ''' Unpacks fourteen positions, 0 to 13. Compared with Report_LagerLista, isZIP is inserted
        ''' at 12 and sMessage moves to 13, so copying code between the two families needs care with
        ''' these two indices.
        ''' </summary>
        Private Function OnBeginReport_LagerLista_Byte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sklad As Short = CType(inValues(1),Short)
            Dim NizGrupa As String = CType(inValues(2),String)
            Dim WithDnevna As Boolean = CType(inValues(3),Boolean)
            Dim SamoSaStanjem As Short = CType(inValues(4),Short)
            Dim SortPoNazivu As Boolean = CType(inValues(5),Boolean)
            Dim NaDan As Date = CType(inValues(6),Date)
            Dim VrstaCijene As Short = CType(inValues(7),Short)
            Dim VrstaJM As Short = CType(inValues(8),Short)
            Dim ImaLicencuLom As Short = CType(inValues(9),Short)
            Dim Grupa_Proizvodjac As Short = CType(inValues(10),Short)
            Dim VPCBruto As Short = CType(inValues(11),Short)
            ' isZIP is the only Boolean besides WithDnevna and SortPoNazivu, so an order mistake
            ' among these three would pass the casts unnoticed.
            Dim isZIP As Boolean = CType(inValues(12),Boolean)
            Dim sMessage As String = CType(inValues(13),String)
            Return Me.BeginReport_LagerLista_Byte(FirmaID, Sklad, NizGrupa, WithDnevna, SamoSaStanjem, SortPoNazivu, NaDan, VrstaCijene, VrstaJM, ImaLicencuLom, Grupa_Proizvodjac, VPCBruto, isZIP, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This End step yields a three-element results array, {isZIP, sMessage, retVal}, unlike
        ''' the two-element arrays of the other operations. Report_LagerLista_ByteCompletedEventArgs
        ''' receives it in this order.
        ''' </summary>
        Private Function OnEndReport_LagerLista_Byte(ByVal result As System.IAsyncResult) As Object()
            ' Both out-variables start at their defaults (False and Nothing) only to satisfy
            ' assignment rules; EndReport_LagerLista_Byte overwrites them.
            Dim isZIP As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndReport_LagerLista_Byte(result, isZIP, sMessage)
            Return New Object() {isZIP, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_LagerLista_ByteCompleted with the three-part results array, or does
        ''' nothing when no handler is attached.
        ''' </summary>
        Private Sub OnReport_LagerLista_ByteCompleted(ByVal state As Object)
            If (Not (Me.Report_LagerLista_ByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_LagerLista_ByteCompleted(Me, New Report_LagerLista_ByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Report_LagerLista_Byte without a userState.
        ''' </summary>
        Public Overloads Sub Report_LagerLista_ByteAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal NizGrupa As String, ByVal WithDnevna As Boolean, ByVal SamoSaStanjem As Short, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date, ByVal VrstaCijene As Short, ByVal VrstaJM As Short, ByVal ImaLicencuLom As Short, ByVal Grupa_Proizvodjac As Short, ByVal VPCBruto As Short, ByVal isZIP As Boolean, ByVal sMessage As String)
            Me.Report_LagerLista_ByteAsync(FirmaID, Sklad, NizGrupa, WithDnevna, SamoSaStanjem, SortPoNazivu, NaDan, VrstaCijene, VrstaJM, ImaLicencuLom, Grupa_Proizvodjac, VPCBruto, isZIP, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based Report_LagerLista_Byte. isZIP and sMessage are sent as request values, and
        ''' their returned counterparts come back only through the completed event's results.
        ''' </summary>
        Public Overloads Sub Report_LagerLista_ByteAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal NizGrupa As String, ByVal WithDnevna As Boolean, ByVal SamoSaStanjem As Short, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date, ByVal VrstaCijene As Short, ByVal VrstaJM As Short, ByVal ImaLicencuLom As Short, ByVal Grupa_Proizvodjac As Short, ByVal VPCBruto As Short, ByVal isZIP As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_LagerLista_ByteDelegate Is Nothing) Then
                Me.onBeginReport_LagerLista_ByteDelegate = AddressOf Me.OnBeginReport_LagerLista_Byte
            End If
            If (Me.onEndReport_LagerLista_ByteDelegate Is Nothing) Then
                Me.onEndReport_LagerLista_ByteDelegate = AddressOf Me.OnEndReport_LagerLista_Byte
            End If
            If (Me.onReport_LagerLista_ByteCompletedDelegate Is Nothing) Then
                Me.onReport_LagerLista_ByteCompletedDelegate = AddressOf Me.OnReport_LagerLista_ByteCompleted
            End If
            ' Fourteen-element array whose order OnBeginReport_LagerLista_Byte reads by index;
            ' keep isZIP at 12 and sMessage at 13 in both places.
            MyBase.InvokeAsync(Me.onBeginReport_LagerLista_ByteDelegate, New Object() {FirmaID, Sklad, NizGrupa, WithDnevna, SamoSaStanjem, SortPoNazivu, NaDan, VrstaCijene, VrstaJM, ImaLicencuLom, Grupa_Proizvodjac, VPCBruto, isZIP, sMessage}, Me.onEndReport_LagerLista_ByteDelegate, Me.onReport_LagerLista_ByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous call forwarded to the channel. Its two Short selectors and two String
        ''' filters pass through untouched, and sMessage is written back on return.
        ''' </summary>
        Public Function ArikalInfo_Partneri(ByVal FirmaID As String, ByVal DokTip_0Fakt_1Pred_2PredValidni_3Kalk As Short, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal Sifra As String, ByVal Partner As String, ByRef sMessage As String) As Global.System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.ArikalInfo_Partneri
            Return MyBase.Channel.ArikalInfo_Partneri(FirmaID, DokTip_0Fakt_1Pred_2PredValidni_3Kalk, Knjizeno_0Ne_1Da_2Svi, Sifra, Partner, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of ArikalInfo_Partneri. The IAsyncResult it returns must be handed to
        ''' EndArikalInfo_Partneri to get the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArikalInfo_Partneri(ByVal FirmaID As String, ByVal DokTip_0Fakt_1Pred_2PredValidni_3Kalk As Short, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal Sifra As String, ByVal Partner As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginArikalInfo_Partneri
            Return MyBase.Channel.BeginArikalInfo_Partneri(FirmaID, DokTip_0Fakt_1Pred_2PredValidni_3Kalk, Knjizeno_0Ne_1Da_2Svi, Sifra, Partner, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ArikalInfo_Partneri, blocking if the call is still running, and returns the
        ''' service message through sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArikalInfo_Partneri(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Global.System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndArikalInfo_Partneri
            Return MyBase.Channel.EndArikalInfo_Partneri(sMessage, result)
        End Function
        
    End Class
    
End Namespace
