' Calls a remote service for three report operations that return byte arrays and for one operation
' that returns a DataSet, and also holds the completion handler of one more operation. Each report
' operation can be called four ways: a request-object method that passes straight to the channel,
' a flat-parameter synchronous wrapper, a Begin/End pair, and an event-based Async method. The
' event path runs through ClientBase.InvokeAsync: the Async method packs its arguments into an
' Object array, the OnBegin handler unpacks them by position and calls Begin, the OnEnd handler
' calls End and packs the results, and the On...Completed handler raises the public event. The
' handler delegates are kept in fields, created on the first Async call and reused afterwards.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' InvokeAsync calls this once an operation it started has finished, passing an
        ''' InvokeAsyncCompletedEventArgs as the untyped state. It turns that into the typed event
        ''' args and raises Prijenosnice_MobilniCitaciCompleted on the context InvokeAsync captured.
        ''' </summary>
        Private Sub OnPrijenosnice_MobilniCitaciCompleted(ByVal state As Object)
            ' Prijenosnice_MobilniCitaciCompletedEvent is the hidden backing field Visual Basic
            ' creates for the event. It is Nothing while no handler is attached, so this check
            ' skips the cast and the allocation when nobody is listening.
            If (Not (Me.Prijenosnice_MobilniCitaciCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                ' e.Results is the Object array that the matching OnEnd handler returned, and
                ' e.Error is set instead if Begin or End threw. The typed args class reads from
                ' that array, so the OnEnd handler's packing order and this class must agree.
                RaiseEvent Prijenosnice_MobilniCitaciCompleted(Me, New Prijenosnice_MobilniCitaciCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. The completed event's UserState
        ''' will then be Nothing, so callers that start several of these calls at once cannot tell
        ''' their completions apart by state.
        ''' </summary>
        Public Overloads Sub Prijenosnice_MobilniCitaciAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short)
            Me.Prijenosnice_MobilniCitaciAsync(FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the operation without blocking and reports the outcome through
        ''' Prijenosnice_MobilniCitaciCompleted. userState is not sent to the service; it only comes
        ''' back as UserState in the event args.
        ''' </summary>
        Public Overloads Sub Prijenosnice_MobilniCitaciAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, ByVal userState As Object)
            ' The three handler delegates are created only once per client instance and kept in
            ' fields, so repeated Async calls reuse the same delegate objects instead of building
            ' new ones each time.
            If (Me.onBeginPrijenosnice_MobilniCitaciDelegate Is Nothing) Then
                Me.onBeginPrijenosnice_MobilniCitaciDelegate = AddressOf Me.OnBeginPrijenosnice_MobilniCitaci
            End If
            If (Me.onEndPrijenosnice_MobilniCitaciDelegate Is Nothing) Then
                Me.onEndPrijenosnice_MobilniCitaciDelegate = AddressOf Me.OnEndPrijenosnice_MobilniCitaci
            End If
            If (Me.onPrijenosnice_MobilniCitaciCompletedDelegate Is Nothing) Then
                Me.onPrijenosnice_MobilniCitaciCompletedDelegate = AddressOf Me.OnPrijenosnice_MobilniCitaciCompleted
            End If
            ' The array order here is the contract with the OnBegin handler, which reads each
            ' value back by index. FirmaID is element 0 and VS2 is element 9, so inserting or
            ' moving a parameter means changing both places together.
            MyBase.InvokeAsync(Me.onBeginPrijenosnice_MobilniCitaciDelegate, New Object() {FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2}, Me.onEndPrijenosnice_MobilniCitaciDelegate, Me.onPrijenosnice_MobilniCitaciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-object form of the operation, which the interface requires. It adds nothing and
        ''' sends the request over the channel that ClientBase opens from the configured endpoint;
        ''' faults and communication errors reach the caller unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Report_PrometFakturaByte(ByVal request As LineWin.CloudRMServisi3.Report_PrometFakturaByteRequest) As LineWin.CloudRMServisi3.Report_PrometFakturaByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Report_PrometFakturaByte
            Return MyBase.Channel.Report_PrometFakturaByte(request)
        End Function
        
        ''' <summary>
        ''' Flat-parameter synchronous wrapper. It copies every argument into a new request, blocks
        ''' until the service replies, then writes the response's IsZip and sMessage back through
        ''' the ByRef parameters and returns the byte payload.
        ''' </summary>
        Public Function Report_PrometFakturaByte(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByRef IsZip As Boolean, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi3.Report_PrometFakturaByteRequest = New LineWin.CloudRMServisi3.Report_PrometFakturaByteRequest()
            inValue.Firma = Firma
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.NizPartnera_PLU = NizPartnera_PLU
            inValue.NizSkladista = NizSkladista
            inValue.xNizNaloga = xNizNaloga
            inValue.NizObrJed_PLU = NizObrJed_PLU
            inValue.isFakture = isFakture
            inValue.DnevnaObrada = DnevnaObrada
            inValue.isSamoFiskalni = isSamoFiskalni
            ' IsZip and sMessage go both ways: the caller's current values are sent in the
            ' request, and the same variables are overwritten from the response afterwards.
            inValue.IsZip = IsZip
            inValue.sMessage = sMessage
            ' Casting Me to the interface sends the call through the request-object implementation
            ' above rather than this overload of the same name, so all synchronous traffic takes
            ' one path to the channel.
            Dim retVal As LineWin.CloudRMServisi3.Report_PrometFakturaByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Report_PrometFakturaByte(inValue)
            ' These copies happen only after the call returns. If the service call throws, the
            ' caller's IsZip and sMessage keep the values they had before the call.
            IsZip = retVal.IsZip
            sMessage = retVal.sMessage
            ' The byte array is returned exactly as the service sent it. Whether it is compressed
            ' is reported only through IsZip; nothing in this wrapper unpacks it.
            Return retVal.Report_PrometFakturaByteResult
        End Function
        
        ''' <summary>
        ''' Begin half of the request-object asynchronous pattern. It returns at once, and callback
        ''' runs when the reply arrives; the caller must then pass the returned IAsyncResult to
        ''' EndReport_PrometFakturaByte to get the response or the exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_PrometFakturaByte(ByVal request As LineWin.CloudRMServisi3.Report_PrometFakturaByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginReport_PrometFakturaByte
            Return MyBase.Channel.BeginReport_PrometFakturaByte(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat-parameter Begin used by OnBeginReport_PrometFakturaByte. Because the ByRef outputs
        ''' cannot cross an asynchronous boundary, IsZip and sMessage are taken here by value for
        ''' the request only, and their reply values come back from the matching End overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_PrometFakturaByte(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByVal IsZip As Boolean, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.Report_PrometFakturaByteRequest = New LineWin.CloudRMServisi3.Report_PrometFakturaByteRequest()
            inValue.Firma = Firma
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.NizPartnera_PLU = NizPartnera_PLU
            inValue.NizSkladista = NizSkladista
            inValue.xNizNaloga = xNizNaloga
            inValue.NizObrJed_PLU = NizObrJed_PLU
            inValue.isFakture = isFakture
            inValue.DnevnaObrada = DnevnaObrada
            inValue.isSamoFiskalni = isSamoFiskalni
            inValue.IsZip = IsZip
            inValue.sMessage = sMessage
            ' Goes through the interface cast so the request-object Begin above does the channel
            ' call, the same as the synchronous wrapper does.
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginReport_PrometFakturaByte(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either Begin overload. Any fault or communication error from
        ''' the remote call is thrown here and not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_PrometFakturaByte(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.Report_PrometFakturaByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndReport_PrometFakturaByte
            Return MyBase.Channel.EndReport_PrometFakturaByte(result)
        End Function
        
        ''' <summary>
        ''' Flat End overload paired with the flat Begin. It unpacks the response into the out
        ''' parameters and returns the byte payload, mirroring the synchronous wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_PrometFakturaByte(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Byte()
            ' The IAsyncResult must come from a BeginReport_PrometFakturaByte call on this same
            ' client; the channel uses it to find the pending reply.
            Dim retVal As LineWin.CloudRMServisi3.Report_PrometFakturaByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndReport_PrometFakturaByte(result)
            IsZip = retVal.IsZip
            sMessage = retVal.sMessage
            Return retVal.Report_PrometFakturaByteResult
        End Function
        
        ''' <summary>
        ''' Begin handler given to InvokeAsync. It receives the Object array built by
        ''' Report_PrometFakturaByteAsync and rebuilds the typed arguments by fixed position, so
        ''' these indices must match that array exactly.
        ''' </summary>
        Private Function OnBeginReport_PrometFakturaByte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType unboxes each element; an element of the wrong type throws InvalidCastException
            ' here, which InvokeAsync then reports through the completed event's Error.
            Dim Firma As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim NizPartnera_PLU As String = CType(inValues(3),String)
            Dim NizSkladista As String = CType(inValues(4),String)
            Dim xNizNaloga As String = CType(inValues(5),String)
            Dim NizObrJed_PLU As String = CType(inValues(6),String)
            Dim isFakture As Boolean = CType(inValues(7),Boolean)
            Dim DnevnaObrada As Short = CType(inValues(8),Short)
            Dim isSamoFiskalni As Short = CType(inValues(9),Short)
            ' For this operation IsZip is at index 10 and sMessage at 11, after isSamoFiskalni at
            ' 9; the array always has twelve elements.
            Dim IsZip As Boolean = CType(inValues(10),Boolean)
            Dim sMessage As String = CType(inValues(11),String)
            Return Me.BeginReport_PrometFakturaByte(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, isSamoFiskalni, IsZip, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End handler given to InvokeAsync. It finishes the call and returns the results as an
        ''' Object array, which becomes e.Results in the completed handler.
        ''' </summary>
        Private Function OnEndReport_PrometFakturaByte(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default, False and Nothing here,
            ' only to give the locals a value; the End call below overwrites both.
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndReport_PrometFakturaByte(result, IsZip, sMessage)
            ' Result order is IsZip at 0, sMessage at 1 and the byte payload at 2. The typed
            ' completed args read e.Results by these positions, so changing this order changes
            ' what each of their properties returns.
            Return New Object() {IsZip, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_PrometFakturaByteCompleted after InvokeAsync has run the End handler. It
        ''' is only called through the delegate set up in Report_PrometFakturaByteAsync.
        ''' </summary>
        Private Sub OnReport_PrometFakturaByteCompleted(ByVal state As Object)
            ' Without a handler attached the backing field is Nothing, and the results are thrown
            ' away with no event raised.
            If (Not (Me.Report_PrometFakturaByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                ' When End threw, e.Error holds the exception, and the typed args are still built
                ' from e.Results, which then does not contain the payload.
                RaiseEvent Report_PrometFakturaByteCompleted(Me, New Report_PrometFakturaByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as the next overload with userState Nothing. The IsZip and sMessage passed here are
        ''' only sent in the request; their reply values arrive in the completed event args.
        ''' </summary>
        Public Overloads Sub Report_PrometFakturaByteAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByVal IsZip As Boolean, ByVal sMessage As String)
            Me.Report_PrometFakturaByteAsync(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, isSamoFiskalni, IsZip, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point for the report. It returns at once; the result, error or
        ''' cancellation comes back only through Report_PrometFakturaByteCompleted.
        ''' </summary>
        Public Overloads Sub Report_PrometFakturaByteAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByVal IsZip As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' Each delegate is built on the first call and kept for the lifetime of the client, so
            ' later calls skip the AddressOf allocation.
            If (Me.onBeginReport_PrometFakturaByteDelegate Is Nothing) Then
                Me.onBeginReport_PrometFakturaByteDelegate = AddressOf Me.OnBeginReport_PrometFakturaByte
            End If
            If (Me.onEndReport_PrometFakturaByteDelegate Is Nothing) Then
                Me.onEndReport_PrometFakturaByteDelegate = AddressOf Me.OnEndReport_PrometFakturaByte
            End If
            If (Me.onReport_PrometFakturaByteCompletedDelegate Is Nothing) Then
                Me.onReport_PrometFakturaByteCompletedDelegate = AddressOf Me.OnReport_PrometFakturaByteCompleted
            End If
            ' Twelve values in the order OnBeginReport_PrometFakturaByte reads them; Firma is at 0
            ' and sMessage at 11. userState travels separately and comes back as UserState.
            MyBase.InvokeAsync(Me.onBeginReport_PrometFakturaByteDelegate, New Object() {Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, isSamoFiskalni, IsZip, sMessage}, Me.onEndReport_PrometFakturaByteDelegate, Me.onReport_PrometFakturaByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-object form for the per-day variant of the report. Its request and response
        ''' types differ from the plain report's, but the parameter set is the same.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Report_PrometFakturaByte_PoDanima(ByVal request As LineWin.CloudRMServisi3.Report_PrometFakturaByte_PoDanimaRequest) As LineWin.CloudRMServisi3.Report_PrometFakturaByte_PoDanimaResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Report_PrometFakturaByte_PoDanima
            Return MyBase.Channel.Report_PrometFakturaByte_PoDanima(request)
        End Function
        
        ''' <summary>
        ''' Synchronous flat wrapper for the per-day variant. It fills the request from the
        ''' arguments, calls through the interface, copies IsZip and sMessage back, and returns the
        ''' payload, in the same steps as Report_PrometFakturaByte.
        ''' </summary>
        Public Function Report_PrometFakturaByte_PoDanima(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByRef IsZip As Boolean, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi3.Report_PrometFakturaByte_PoDanimaRequest = New LineWin.CloudRMServisi3.Report_PrometFakturaByte_PoDanimaRequest()
            inValue.Firma = Firma
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.NizPartnera_PLU = NizPartnera_PLU
            inValue.NizSkladista = NizSkladista
            inValue.xNizNaloga = xNizNaloga
            inValue.NizObrJed_PLU = NizObrJed_PLU
            inValue.isFakture = isFakture
            inValue.DnevnaObrada = DnevnaObrada
            inValue.isSamoFiskalni = isSamoFiskalni
            inValue.IsZip = IsZip
            inValue.sMessage = sMessage
            ' As in the plain report, the ByRef values change only if this call returns; an
            ' exception leaves the caller's variables as they were.
            Dim retVal As LineWin.CloudRMServisi3.Report_PrometFakturaByte_PoDanimaResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Report_PrometFakturaByte_PoDanima(inValue)
            IsZip = retVal.IsZip
            sMessage = retVal.sMessage
            Return retVal.Report_PrometFakturaByte_PoDanimaResult
        End Function
        
        ''' <summary>
        ''' Begin half of the per-day report's request-object pair; finish it with
        ''' EndReport_PrometFakturaByte_PoDanima, passing the IAsyncResult it returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_PrometFakturaByte_PoDanima(ByVal request As LineWin.CloudRMServisi3.Report_PrometFakturaByte_PoDanimaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginReport_PrometFakturaByte_PoDanima
            Return MyBase.Channel.BeginReport_PrometFakturaByte_PoDanima(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin for the per-day report, called by OnBeginReport_PrometFakturaByte_PoDanima.
        ''' IsZip and sMessage are inputs only here; their reply values come from the flat End
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_PrometFakturaByte_PoDanima(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByVal IsZip As Boolean, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.Report_PrometFakturaByte_PoDanimaRequest = New LineWin.CloudRMServisi3.Report_PrometFakturaByte_PoDanimaRequest()
            inValue.Firma = Firma
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.NizPartnera_PLU = NizPartnera_PLU
            inValue.NizSkladista = NizSkladista
            inValue.xNizNaloga = xNizNaloga
            inValue.NizObrJed_PLU = NizObrJed_PLU
            inValue.isFakture = isFakture
            inValue.DnevnaObrada = DnevnaObrada
            inValue.isSamoFiskalni = isSamoFiskalni
            inValue.IsZip = IsZip
            inValue.sMessage = sMessage
            ' Goes through the interface so the request-object Begin does the channel call.
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginReport_PrometFakturaByte_PoDanima(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a per-day call started by either Begin overload; remote faults are thrown from
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_PrometFakturaByte_PoDanima(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.Report_PrometFakturaByte_PoDanimaResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndReport_PrometFakturaByte_PoDanima
            Return MyBase.Channel.EndReport_PrometFakturaByte_PoDanima(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the per-day response into IsZip, sMessage and the returned byte array, paired
        ''' with the flat Begin above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_PrometFakturaByte_PoDanima(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Byte()
            Dim retVal As LineWin.CloudRMServisi3.Report_PrometFakturaByte_PoDanimaResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndReport_PrometFakturaByte_PoDanima(result)
            IsZip = retVal.IsZip
            sMessage = retVal.sMessage
            Return retVal.Report_PrometFakturaByte_PoDanimaResult
        End Function
        
        ''' <summary>
        ''' Begin handler for the per-day Async path. It uses the same twelve positions as the plain
        ''' report's handler, so the two arrays can be checked side by side.
        ''' </summary>
        Private Function OnBeginReport_PrometFakturaByte_PoDanima(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim NizPartnera_PLU As String = CType(inValues(3),String)
            Dim NizSkladista As String = CType(inValues(4),String)
            Dim xNizNaloga As String = CType(inValues(5),String)
            Dim NizObrJed_PLU As String = CType(inValues(6),String)
            Dim isFakture As Boolean = CType(inValues(7),Boolean)
            Dim DnevnaObrada As Short = CType(inValues(8),Short)
            Dim isSamoFiskalni As Short = CType(inValues(9),Short)
            ' IsZip at index 10 and sMessage at 11, matching the array built in
            ' Report_PrometFakturaByte_PoDanimaAsync.
            Dim IsZip As Boolean = CType(inValues(10),Boolean)
            Dim sMessage As String = CType(inValues(11),String)
            Return Me.BeginReport_PrometFakturaByte_PoDanima(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, isSamoFiskalni, IsZip, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End handler for the per-day Async path; the array it returns becomes e.Results for the
        ''' completed event.
        ''' </summary>
        Private Function OnEndReport_PrometFakturaByte_PoDanima(ByVal result As System.IAsyncResult) As Object()
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndReport_PrometFakturaByte_PoDanima(result, IsZip, sMessage)
            ' Same result layout as the plain report: IsZip at 0, sMessage at 1, payload at 2.
            Return New Object() {IsZip, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_PrometFakturaByte_PoDanimaCompleted once the per-day call has ended, but
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnReport_PrometFakturaByte_PoDanimaCompleted(ByVal state As Object)
            If (Not (Me.Report_PrometFakturaByte_PoDanimaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_PrometFakturaByte_PoDanimaCompleted(Me, New Report_PrometFakturaByte_PoDanimaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Per-day Async overload with no userState; the completed event then reports UserState as
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub Report_PrometFakturaByte_PoDanimaAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByVal IsZip As Boolean, ByVal sMessage As String)
            Me.Report_PrometFakturaByte_PoDanimaAsync(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, isSamoFiskalni, IsZip, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point for the per-day report. It sets up its own three delegate
        ''' fields, separate from the plain report's, so the two operations never share handlers.
        ''' </summary>
        Public Overloads Sub Report_PrometFakturaByte_PoDanimaAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByVal IsZip As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_PrometFakturaByte_PoDanimaDelegate Is Nothing) Then
                Me.onBeginReport_PrometFakturaByte_PoDanimaDelegate = AddressOf Me.OnBeginReport_PrometFakturaByte_PoDanima
            End If
            If (Me.onEndReport_PrometFakturaByte_PoDanimaDelegate Is Nothing) Then
                Me.onEndReport_PrometFakturaByte_PoDanimaDelegate = AddressOf Me.OnEndReport_PrometFakturaByte_PoDanima
            End If
            If (Me.onReport_PrometFakturaByte_PoDanimaCompletedDelegate Is Nothing) Then
                Me.onReport_PrometFakturaByte_PoDanimaCompletedDelegate = AddressOf Me.OnReport_PrometFakturaByte_PoDanimaCompleted
            End If
            ' Twelve values in the order OnBeginReport_PrometFakturaByte_PoDanima reads them back.
            MyBase.InvokeAsync(Me.onBeginReport_PrometFakturaByte_PoDanimaDelegate, New Object() {Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, isSamoFiskalni, IsZip, sMessage}, Me.onEndReport_PrometFakturaByte_PoDanimaDelegate, Me.onReport_PrometFakturaByte_PoDanimaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-object form of the Kalkulacija report. Unlike the two Faktura reports, its
        ''' request has no isSamoFiskalni field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Report_PrometKalkulacijaByte(ByVal request As LineWin.CloudRMServisi3.Report_PrometKalkulacijaByteRequest) As LineWin.CloudRMServisi3.Report_PrometKalkulacijaByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Report_PrometKalkulacijaByte
            Return MyBase.Channel.Report_PrometKalkulacijaByte(request)
        End Function
        
        ''' <summary>
        ''' Synchronous flat wrapper for the Kalkulacija report. It takes eleven data parameters,
        ''' not twelve, because there is no isSamoFiskalni; otherwise it fills, calls and copies
        ''' back as the Faktura wrappers do.
        ''' </summary>
        Public Function Report_PrometKalkulacijaByte(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByRef IsZip As Boolean, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi3.Report_PrometKalkulacijaByteRequest = New LineWin.CloudRMServisi3.Report_PrometKalkulacijaByteRequest()
            inValue.Firma = Firma
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.NizPartnera_PLU = NizPartnera_PLU
            inValue.NizSkladista = NizSkladista
            inValue.xNizNaloga = xNizNaloga
            inValue.NizObrJed_PLU = NizObrJed_PLU
            inValue.isFakture = isFakture
            inValue.DnevnaObrada = DnevnaObrada
            ' With isSamoFiskalni absent, IsZip follows DnevnaObrada directly; the positions shift
            ' by one on the Async path below.
            inValue.IsZip = IsZip
            inValue.sMessage = sMessage
            ' The ByRef outputs change only if this call returns without throwing.
            Dim retVal As LineWin.CloudRMServisi3.Report_PrometKalkulacijaByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Report_PrometKalkulacijaByte(inValue)
            IsZip = retVal.IsZip
            sMessage = retVal.sMessage
            Return retVal.Report_PrometKalkulacijaByteResult
        End Function
        
        ''' <summary>
        ''' Begin half of the Kalkulacija report's request-object pair; finish it with
        ''' EndReport_PrometKalkulacijaByte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_PrometKalkulacijaByte(ByVal request As LineWin.CloudRMServisi3.Report_PrometKalkulacijaByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginReport_PrometKalkulacijaByte
            Return MyBase.Channel.BeginReport_PrometKalkulacijaByte(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin for the Kalkulacija report, used by its OnBegin handler. IsZip and sMessage
        ''' are sent as inputs only.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_PrometKalkulacijaByte(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal IsZip As Boolean, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.Report_PrometKalkulacijaByteRequest = New LineWin.CloudRMServisi3.Report_PrometKalkulacijaByteRequest()
            inValue.Firma = Firma
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.NizPartnera_PLU = NizPartnera_PLU
            inValue.NizSkladista = NizSkladista
            inValue.xNizNaloga = xNizNaloga
            inValue.NizObrJed_PLU = NizObrJed_PLU
            inValue.isFakture = isFakture
            inValue.DnevnaObrada = DnevnaObrada
            inValue.IsZip = IsZip
            inValue.sMessage = sMessage
            ' Goes through the interface so the request-object Begin does the channel call.
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginReport_PrometKalkulacijaByte(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a Kalkulacija call started by either Begin overload; remote faults are thrown
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_PrometKalkulacijaByte(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.Report_PrometKalkulacijaByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndReport_PrometKalkulacijaByte
            Return MyBase.Channel.EndReport_PrometKalkulacijaByte(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the Kalkulacija response into the out parameters and returns the payload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_PrometKalkulacijaByte(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Byte()
            Dim retVal As LineWin.CloudRMServisi3.Report_PrometKalkulacijaByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndReport_PrometKalkulacijaByte(result)
            IsZip = retVal.IsZip
            sMessage = retVal.sMessage
            Return retVal.Report_PrometKalkulacijaByteResult
        End Function
        
        ''' <summary>
        ''' Begin handler for the Kalkulacija Async path. Its array has eleven elements, so its
        ''' indices differ from the Faktura handlers from position 9 on.
        ''' </summary>
        Private Function OnBeginReport_PrometKalkulacijaByte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim NizPartnera_PLU As String = CType(inValues(3),String)
            Dim NizSkladista As String = CType(inValues(4),String)
            Dim xNizNaloga As String = CType(inValues(5),String)
            Dim NizObrJed_PLU As String = CType(inValues(6),String)
            Dim isFakture As Boolean = CType(inValues(7),Boolean)
            Dim DnevnaObrada As Short = CType(inValues(8),Short)
            ' Worked positions: DnevnaObrada is at 8, IsZip at 9 and sMessage at 10. Copying an
            ' index from a Faktura handler here would read sMessage as IsZip and go past the end
            ' of the array.
            Dim IsZip As Boolean = CType(inValues(9),Boolean)
            Dim sMessage As String = CType(inValues(10),String)
            Return Me.BeginReport_PrometKalkulacijaByte(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, IsZip, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End handler for the Kalkulacija Async path. Its output keeps the same three-element
        ''' layout as the Faktura reports, even though its input array is one element shorter.
        ''' </summary>
        Private Function OnEndReport_PrometKalkulacijaByte(ByVal result As System.IAsyncResult) As Object()
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndReport_PrometKalkulacijaByte(result, IsZip, sMessage)
            ' IsZip at 0, sMessage at 1, payload at 2, matching what the completed args expect.
            Return New Object() {IsZip, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_PrometKalkulacijaByteCompleted after the End handler has run, but only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnReport_PrometKalkulacijaByteCompleted(ByVal state As Object)
            If (Not (Me.Report_PrometKalkulacijaByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_PrometKalkulacijaByteCompleted(Me, New Report_PrometKalkulacijaByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Kalkulacija Async overload with no userState; UserState in the event args will be
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub Report_PrometKalkulacijaByteAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal IsZip As Boolean, ByVal sMessage As String)
            Me.Report_PrometKalkulacijaByteAsync(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, IsZip, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point for the Kalkulacija report, with its own three delegate fields
        ''' created on the first call.
        ''' </summary>
        Public Overloads Sub Report_PrometKalkulacijaByteAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal IsZip As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_PrometKalkulacijaByteDelegate Is Nothing) Then
                Me.onBeginReport_PrometKalkulacijaByteDelegate = AddressOf Me.OnBeginReport_PrometKalkulacijaByte
            End If
            If (Me.onEndReport_PrometKalkulacijaByteDelegate Is Nothing) Then
                Me.onEndReport_PrometKalkulacijaByteDelegate = AddressOf Me.OnEndReport_PrometKalkulacijaByte
            End If
            If (Me.onReport_PrometKalkulacijaByteCompletedDelegate Is Nothing) Then
                Me.onReport_PrometKalkulacijaByteCompletedDelegate = AddressOf Me.OnReport_PrometKalkulacijaByteCompleted
            End If
            ' Eleven values in the order OnBeginReport_PrometKalkulacijaByte reads them; sMessage
            ' is at index 10.
            MyBase.InvokeAsync(Me.onBeginReport_PrometKalkulacijaByteDelegate, New Object() {Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, IsZip, sMessage}, Me.onEndReport_PrometKalkulacijaByteDelegate, Me.onReport_PrometKalkulacijaByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Oboji_BezPrometa passes its two parameters straight to the channel and returns the
        ''' DataSet from the service, with no request wrapper and no out parameters.
        ''' </summary>
        Public Function Oboji_BezPrometa(ByVal FirmaID As String, ByVal Skladiste As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Oboji_BezPrometa
            Return MyBase.Channel.Oboji_BezPrometa(FirmaID, Skladiste)
        End Function
        
        ''' <summary>
        ''' Begin half of Oboji_BezPrometa's asynchronous pair; the DataSet is picked up with
        ''' EndOboji_BezPrometa.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOboji_BezPrometa(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginOboji_BezPrometa
            Return MyBase.Channel.BeginOboji_BezPrometa(FirmaID, Skladiste, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes an Oboji_BezPrometa call and returns its DataSet; remote faults are thrown
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOboji_BezPrometa(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndOboji_BezPrometa
            Return MyBase.Channel.EndOboji_BezPrometa(result)
        End Function
        
        ''' <summary>
        ''' Begin handler for the Async path of Oboji_BezPrometa: FirmaID comes from index 0 and
        ''' Skladiste from index 1 of the packed arguments.
        ''' </summary>
        Private Function OnBeginOboji_BezPrometa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Integer = CType(inValues(1),Integer)
            Return Me.BeginOboji_BezPrometa(FirmaID, Skladiste, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End handler that wraps the DataSet in a one-element array, so e.Results(0) holds it when
        ''' the completion is reported.
        ''' </summary>
        Private Function OnEndOboji_BezPrometa(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndOboji_BezPrometa(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
