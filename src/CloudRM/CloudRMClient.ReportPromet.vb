' Exposes the CloudRM service's serial-number, grid, report and scheduled-invoice operations to
' the client, each in three forms: a blocking call, a Begin/End pair, and an event-based XxxAsync
' method. Every blocking and Begin/End member forwards straight to the WCF channel. The
' event-based path starts in XxxAsync, which hands an object array to ClientBase.InvokeAsync. The
' private OnBeginXxx then unpacks that array by position into a Begin call, OnEndXxx turns the End
' result into a results array, and OnXxxCompleted raises the public Completed event. The order of
' values in each XxxAsync array must match the indexes read in its OnBeginXxx, and the order
' packed in OnEndXxx decides the positions in e.Results. The callback delegates are created on
' first use and reused by every later async call on the same client instance.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Event-based start for the serial-number overview. The eight arguments go into an object
        ''' array in exactly this order, and the matching begin handler must read them back at the
        ''' same positions.
        ''' </summary>
        Public Overloads Sub PregledSerijskihBrojevaAsync(ByVal FirmaID As String, ByVal zaSifru As String, ByVal staID As Integer, ByVal zagID As Integer, ByVal iNacin As Byte, ByVal DatumNaDan As Date, ByVal ulaziIzlazi As Byte, ByVal sklad_OdobrenjeID As Integer, ByVal userState As Object)
            ' Each of the three delegates is assigned only while it is still Nothing, so repeated
            ' async calls reuse one instance instead of creating a new delegate per call.
            If (Me.onBeginPregledSerijskihBrojevaDelegate Is Nothing) Then
                Me.onBeginPregledSerijskihBrojevaDelegate = AddressOf Me.OnBeginPregledSerijskihBrojeva
            End If
            If (Me.onEndPregledSerijskihBrojevaDelegate Is Nothing) Then
                Me.onEndPregledSerijskihBrojevaDelegate = AddressOf Me.OnEndPregledSerijskihBrojeva
            End If
            If (Me.onPregledSerijskihBrojevaCompletedDelegate Is Nothing) Then
                Me.onPregledSerijskihBrojevaCompletedDelegate = AddressOf Me.OnPregledSerijskihBrojevaCompleted
            End If
            ' InvokeAsync runs the begin delegate with the array and runs the end delegate when
            ' the reply arrives. It then posts the completed delegate, with the results, any error
            ' and userState, through the synchronization context captured here. When this is
            ' called from a UI thread, the event is therefore raised on that thread. userState may
            ' be Nothing; it only comes back unchanged in the event arguments.
            MyBase.InvokeAsync(Me.onBeginPregledSerijskihBrojevaDelegate, New Object() {FirmaID, zaSifru, staID, zagID, iNacin, DatumNaDan, ulaziIzlazi, sklad_OdobrenjeID}, Me.onEndPregledSerijskihBrojevaDelegate, Me.onPregledSerijskihBrojevaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits for the service and returns its DataSet as received. A service
        ''' fault or communication failure surfaces here as an exception from the channel.
        ''' </summary>
        Public Function PregledSerijskihBrojevaZaPrijenosnice(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal iNacin As Byte, ByVal NaDan As Date, ByVal Ulazi As Byte, ByVal saSklad As Short) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PregledSerijskihBrojevaZaPrijenosnice
            Return MyBase.Channel.PregledSerijskihBrojevaZaPrijenosnice(FirmaID, ZaSifru, StaID, ZagID, iNacin, NaDan, Ulazi, saSklad)
        End Function
        
        ''' <summary>
        ''' The Begin/End pair is hidden from IntelliSense by the Advanced attribute and is meant
        ''' for callers that manage the IAsyncResult themselves. Each Begin needs exactly one End
        ''' with the IAsyncResult it returned.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPregledSerijskihBrojevaZaPrijenosnice(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal iNacin As Byte, ByVal NaDan As Date, ByVal Ulazi As Byte, ByVal saSklad As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPregledSerijskihBrojevaZaPrijenosnice
            Return MyBase.Channel.BeginPregledSerijskihBrojevaZaPrijenosnice(FirmaID, ZaSifru, StaID, ZagID, iNacin, NaDan, Ulazi, saSklad, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End waits for the reply if the operation has not yet finished, and any service fault is
        ''' thrown here rather than from Begin.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPregledSerijskihBrojevaZaPrijenosnice(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPregledSerijskihBrojevaZaPrijenosnice
            Return MyBase.Channel.EndPregledSerijskihBrojevaZaPrijenosnice(result)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this with the array built in
        ''' PregledSerijskihBrojevaZaPrijenosniceAsync. Each CType reads a fixed index, for example
        ''' index 7 must hold saSklad as a Short. Reordering or inserting a value in that array
        ''' without changing these indexes would send values to the wrong parameters or fail the
        ''' conversion.
        ''' </summary>
        Private Function OnBeginPregledSerijskihBrojevaZaPrijenosnice(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZaSifru As String = CType(inValues(1),String)
            Dim StaID As Integer = CType(inValues(2),Integer)
            Dim ZagID As Integer = CType(inValues(3),Integer)
            Dim iNacin As Byte = CType(inValues(4),Byte)
            Dim NaDan As Date = CType(inValues(5),Date)
            Dim Ulazi As Byte = CType(inValues(6),Byte)
            Dim saSklad As Short = CType(inValues(7),Short)
            Return Me.BeginPregledSerijskihBrojevaZaPrijenosnice(FirmaID, ZaSifru, StaID, ZagID, iNacin, NaDan, Ulazi, saSklad, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single DataSet in a one-element array. InvokeAsync passes this array on as
        ''' e.Results, so completed handlers find the DataSet at Results(0).
        ''' </summary>
        Private Function OnEndPregledSerijskihBrojevaZaPrijenosnice(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPregledSerijskihBrojevaZaPrijenosnice(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs once InvokeAsync has finished, whether the call succeeded or failed. If no handler
        ''' is attached to the Completed event, nothing is raised and the results are dropped.
        ''' </summary>
        Private Sub OnPregledSerijskihBrojevaZaPrijenosniceCompleted(ByVal state As Object)
            If (Not (Me.PregledSerijskihBrojevaZaPrijenosniceCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs built by ClientBase. It carries
                ' Results, Error, Cancelled and the caller's userState, and all four are copied
                ' into the operation-specific event arguments.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PregledSerijskihBrojevaZaPrijenosniceCompleted(Me, New PregledSerijskihBrojevaZaPrijenosniceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Concurrent calls made through it
        ''' all report the same Nothing UserState in the completed handler.
        ''' </summary>
        Public Overloads Sub PregledSerijskihBrojevaZaPrijenosniceAsync(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal iNacin As Byte, ByVal NaDan As Date, ByVal Ulazi As Byte, ByVal saSklad As Short)
            Me.PregledSerijskihBrojevaZaPrijenosniceAsync(FirmaID, ZaSifru, StaID, ZagID, iNacin, NaDan, Ulazi, saSklad, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same dispatch as the serial-number overview above. The delegates are created lazily,
        ''' then a single InvokeAsync call passes FirmaID at index 0 through saSklad at index 7, the
        ''' positions OnBeginPregledSerijskihBrojevaZaPrijenosnice reads.
        ''' </summary>
        Public Overloads Sub PregledSerijskihBrojevaZaPrijenosniceAsync(ByVal FirmaID As String, ByVal ZaSifru As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal iNacin As Byte, ByVal NaDan As Date, ByVal Ulazi As Byte, ByVal saSklad As Short, ByVal userState As Object)
            If (Me.onBeginPregledSerijskihBrojevaZaPrijenosniceDelegate Is Nothing) Then
                Me.onBeginPregledSerijskihBrojevaZaPrijenosniceDelegate = AddressOf Me.OnBeginPregledSerijskihBrojevaZaPrijenosnice
            End If
            If (Me.onEndPregledSerijskihBrojevaZaPrijenosniceDelegate Is Nothing) Then
                Me.onEndPregledSerijskihBrojevaZaPrijenosniceDelegate = AddressOf Me.OnEndPregledSerijskihBrojevaZaPrijenosnice
            End If
            If (Me.onPregledSerijskihBrojevaZaPrijenosniceCompletedDelegate Is Nothing) Then
                Me.onPregledSerijskihBrojevaZaPrijenosniceCompletedDelegate = AddressOf Me.OnPregledSerijskihBrojevaZaPrijenosniceCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPregledSerijskihBrojevaZaPrijenosniceDelegate, New Object() {FirmaID, ZaSifru, StaID, ZagID, iNacin, NaDan, Ulazi, saSklad}, Me.onEndPregledSerijskihBrojevaZaPrijenosniceDelegate, Me.onPregledSerijskihBrojevaZaPrijenosniceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of the grid operation. The whole RobnoStavkeRequest is sent and
        ''' the RobnoResponse is returned unchanged, so the caller reads sMessage and retDS from it.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridKalkZavisni(ByVal request As LineWin.CloudRM.RobnoStavkeRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.PopulateGridKalkZavisni
            Return MyBase.Channel.PopulateGridKalkZavisni(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped convenience form. It builds a RobnoStavkeRequest with only FirmaID and ZagID
        ''' set, sends it, and splits the RobnoResponse into the returned table and the sMessage out
        ''' parameter.
        ''' </summary>
        Public Function PopulateGridKalkZavisni(ByVal FirmaID As String, ByVal ZagID As Integer, <System.Runtime.InteropServices.Out()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' The cast to ICloudRM reaches the request-based implementation above, so both forms
            ' share one path to the channel.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridKalkZavisni(inValue)
            sMessage = retVal.sMessage
            ' sMessage is assigned before this return, so the caller receives the service message
            ' even when retDS is Nothing.
            Return retVal.retDS
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridKalkZavisni(ByVal request As LineWin.CloudRM.RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridKalkZavisni
            Return MyBase.Channel.BeginPopulateGridKalkZavisni(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same two-field request as the blocking overload and starts the call. It can
        ''' be ended either by the request-based End, which returns the whole response, or by the
        ''' unwrapped End with the sMessage out parameter.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridKalkZavisni(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridKalkZavisni(inValue, callback, asyncState)
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridKalkZavisni(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateGridKalkZavisni
            Return MyBase.Channel.EndPopulateGridKalkZavisni(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the response from the request-based End. sMessage is always overwritten from the
        ''' response, so any value the caller passed in is ignored.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridKalkZavisni(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridKalkZavisni(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and ZagID from index 1 of the array built in
        ''' PopulateGridKalkZavisniAsync, then starts the call through the unwrapped Begin overload.
        ''' </summary>
        Private Function OnBeginPopulateGridKalkZavisni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPopulateGridKalkZavisni(FirmaID, ZagID, callback, asyncState)
        End Function
        
        Private Function OnEndPopulateGridKalkZavisni(ByVal result As System.IAsyncResult) As Object()
            ' Starts sMessage at the String default, Nothing, only so that it can be passed ByRef;
            ' the End call replaces it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridKalkZavisni(result, sMessage)
            ' The result order is fixed here: Results(0) holds the message and Results(1) the
            ' DataTable. This is the reverse of the call's return-then-out order, and anything
            ' reading e.Results depends on these positions.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridKalkZavisniCompleted(ByVal state As Object)
            ' The event is raised only when at least one handler is attached; without one, the
            ' message and table from this call are discarded.
            If (Not (Me.PopulateGridKalkZavisniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridKalkZavisniCompleted(Me, New PopulateGridKalkZavisniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState and otherwise behaves like the overload below.
        ''' </summary>
        Public Overloads Sub PopulateGridKalkZavisniAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.PopulateGridKalkZavisniAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        Public Overloads Sub PopulateGridKalkZavisniAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGridKalkZavisniDelegate Is Nothing) Then
                Me.onBeginPopulateGridKalkZavisniDelegate = AddressOf Me.OnBeginPopulateGridKalkZavisni
            End If
            If (Me.onEndPopulateGridKalkZavisniDelegate Is Nothing) Then
                Me.onEndPopulateGridKalkZavisniDelegate = AddressOf Me.OnEndPopulateGridKalkZavisni
            End If
            If (Me.onPopulateGridKalkZavisniCompletedDelegate Is Nothing) Then
                Me.onPopulateGridKalkZavisniCompletedDelegate = AddressOf Me.OnPopulateGridKalkZavisniCompleted
            End If
            ' The array carries FirmaID at index 0 and ZagID at index 1, matching what
            ' OnBeginPopulateGridKalkZavisni reads.
            MyBase.InvokeAsync(Me.onBeginPopulateGridKalkZavisniDelegate, New Object() {FirmaID, ZagID}, Me.onEndPopulateGridKalkZavisniDelegate, Me.onPopulateGridKalkZavisniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking report call. Because sMessage is ByRef, the service receives the caller's text
        ''' and can return a different message in the same variable alongside the DataSet.
        ''' </summary>
        Public Function Report_PrometFaktura(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_PrometFaktura
            Return MyBase.Channel.Report_PrometFaktura(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, isSamoFiskalni, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin sends the current sMessage as input only. The message the service returns is
        ''' available solely from EndReport_PrometFaktura, because this ByRef argument is not
        ''' updated when the reply arrives.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_PrometFaktura(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_PrometFaktura
            Return MyBase.Channel.BeginReport_PrometFaktura(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, isSamoFiskalni, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes first and receives the service's output message, while the DataSet is the
        ''' return value.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndReport_PrometFaktura(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_PrometFaktura
            Return MyBase.Channel.EndReport_PrometFaktura(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks eleven values in the order Report_PrometFakturaAsync packs them. Index 9 is
        ''' isSamoFiskalni and index 10 is the incoming sMessage text.
        ''' </summary>
        Private Function OnBeginReport_PrometFaktura(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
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
            Dim sMessage As String = CType(inValues(10),String)
            ' The sMessage local here was copied out of the array, so nothing Begin writes to it
            ' reaches the caller of Report_PrometFakturaAsync. The output message comes back only
            ' through OnEndReport_PrometFaktura.
            Return Me.BeginReport_PrometFaktura(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, isSamoFiskalni, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndReport_PrometFaktura(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' Nothing is passed in as sMessage; after End returns it holds the message the service
            ' sent back.
            Dim retVal As System.Data.DataSet = Me.EndReport_PrometFaktura(sMessage, result)
            ' Results(0) is the output message and Results(1) is the DataSet.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnReport_PrometFakturaCompleted(ByVal state As Object)
            ' Without an attached handler the report and its message are dropped silently.
            If (Not (Me.Report_PrometFakturaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_PrometFakturaCompleted(Me, New Report_PrometFakturaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here sMessage is ByVal and serves only as input. The service's reply message arrives in
        ''' the completed event and is never written back to the caller's variable.
        ''' </summary>
        Public Overloads Sub Report_PrometFakturaAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByVal sMessage As String)
            Me.Report_PrometFakturaAsync(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, isSamoFiskalni, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Report_PrometFakturaAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_PrometFakturaDelegate Is Nothing) Then
                Me.onBeginReport_PrometFakturaDelegate = AddressOf Me.OnBeginReport_PrometFaktura
            End If
            If (Me.onEndReport_PrometFakturaDelegate Is Nothing) Then
                Me.onEndReport_PrometFakturaDelegate = AddressOf Me.OnEndReport_PrometFaktura
            End If
            If (Me.onReport_PrometFakturaCompletedDelegate Is Nothing) Then
                Me.onReport_PrometFakturaCompletedDelegate = AddressOf Me.OnReport_PrometFakturaCompleted
            End If
            ' Firma at index 0 through sMessage at index 10 must stay aligned with the indexes in
            ' OnBeginReport_PrometFaktura.
            MyBase.InvokeAsync(Me.onBeginReport_PrometFakturaDelegate, New Object() {Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, isSamoFiskalni, sMessage}, Me.onEndReport_PrometFakturaDelegate, Me.onReport_PrometFakturaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same report parameters as Report_PrometFaktura, but without isSamoFiskalni. sMessage is
        ''' again sent in and returned through the same ByRef variable.
        ''' </summary>
        Public Function Report_PrometKalkulacija(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_PrometKalkulacija
            Return MyBase.Channel.Report_PrometKalkulacija(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, sMessage)
        End Function
        
        ''' <summary>
        ''' As with the invoice report, this ByRef sMessage is only sent to the service; the
        ''' returned message must be taken from EndReport_PrometKalkulacija.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_PrometKalkulacija(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_PrometKalkulacija
            Return MyBase.Channel.BeginReport_PrometKalkulacija(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes first and receives the output message; the DataSet is the return value.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndReport_PrometKalkulacija(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_PrometKalkulacija
            Return MyBase.Channel.EndReport_PrometKalkulacija(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Ten values, one fewer than the invoice report, so sMessage sits at index 9 here rather
        ''' than 10. Copying the invoice indexes would shift every value after DnevnaObrada.
        ''' </summary>
        Private Function OnBeginReport_PrometKalkulacija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim NizPartnera_PLU As String = CType(inValues(3),String)
            Dim NizSkladista As String = CType(inValues(4),String)
            Dim xNizNaloga As String = CType(inValues(5),String)
            Dim NizObrJed_PLU As String = CType(inValues(6),String)
            Dim isFakture As Boolean = CType(inValues(7),Boolean)
            Dim DnevnaObrada As Short = CType(inValues(8),Short)
            Dim sMessage As String = CType(inValues(9),String)
            Return Me.BeginReport_PrometKalkulacija(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndReport_PrometKalkulacija(ByVal result As System.IAsyncResult) As Object()
            ' Initial value is the String default, replaced by End through the ByRef argument.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_PrometKalkulacija(sMessage, result)
            ' Results(0) holds the message and Results(1) the DataSet, the same layout as the
            ' invoice report.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnReport_PrometKalkulacijaCompleted(ByVal state As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.Report_PrometKalkulacijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_PrometKalkulacijaCompleted(Me, New Report_PrometKalkulacijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is input only, and the reply message is delivered in the completed event.
        ''' </summary>
        Public Overloads Sub Report_PrometKalkulacijaAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal sMessage As String)
            Me.Report_PrometKalkulacijaAsync(Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Report_PrometKalkulacijaAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_PrometKalkulacijaDelegate Is Nothing) Then
                Me.onBeginReport_PrometKalkulacijaDelegate = AddressOf Me.OnBeginReport_PrometKalkulacija
            End If
            If (Me.onEndReport_PrometKalkulacijaDelegate Is Nothing) Then
                Me.onEndReport_PrometKalkulacijaDelegate = AddressOf Me.OnEndReport_PrometKalkulacija
            End If
            If (Me.onReport_PrometKalkulacijaCompletedDelegate Is Nothing) Then
                Me.onReport_PrometKalkulacijaCompletedDelegate = AddressOf Me.OnReport_PrometKalkulacijaCompleted
            End If
            ' The array ends with sMessage at index 9, matching OnBeginReport_PrometKalkulacija.
            MyBase.InvokeAsync(Me.onBeginReport_PrometKalkulacijaDelegate, New Object() {Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista, xNizNaloga, NizObrJed_PLU, isFakture, DnevnaObrada, sMessage}, Me.onEndReport_PrometKalkulacijaDelegate, Me.onReport_PrometKalkulacijaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Only Firma is sent, and a DataSet comes back with no out parameters.
        ''' </summary>
        Public Function FaktureSch_Grid(ByVal Firma As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.FaktureSch_Grid
            Return MyBase.Channel.FaktureSch_Grid(Firma)
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureSch_Grid(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFaktureSch_Grid
            Return MyBase.Channel.BeginFaktureSch_Grid(Firma, callback, asyncState)
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureSch_Grid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndFaktureSch_Grid
            Return MyBase.Channel.EndFaktureSch_Grid(result)
        End Function
        
        ''' <summary>
        ''' Reads Firma from index 0, the only element FaktureSch_GridAsync packs.
        ''' </summary>
        Private Function OnBeginFaktureSch_Grid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Return Me.BeginFaktureSch_Grid(Firma, callback, asyncState)
        End Function
        
        Private Function OnEndFaktureSch_Grid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFaktureSch_Grid(result)
            ' Results(0) is the DataSet.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnFaktureSch_GridCompleted(ByVal state As Object)
            ' If no handler is attached, the grid result is discarded.
            If (Not (Me.FaktureSch_GridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureSch_GridCompleted(Me, New FaktureSch_GridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub FaktureSch_GridAsync(ByVal Firma As String)
            Me.FaktureSch_GridAsync(Firma, Nothing)
        End Sub
        
        Public Overloads Sub FaktureSch_GridAsync(ByVal Firma As String, ByVal userState As Object)
            If (Me.onBeginFaktureSch_GridDelegate Is Nothing) Then
                Me.onBeginFaktureSch_GridDelegate = AddressOf Me.OnBeginFaktureSch_Grid
            End If
            If (Me.onEndFaktureSch_GridDelegate Is Nothing) Then
                Me.onEndFaktureSch_GridDelegate = AddressOf Me.OnEndFaktureSch_Grid
            End If
            If (Me.onFaktureSch_GridCompletedDelegate Is Nothing) Then
                Me.onFaktureSch_GridCompletedDelegate = AddressOf Me.OnFaktureSch_GridCompleted
            End If
            ' A one-element array carries Firma to OnBeginFaktureSch_Grid.
            MyBase.InvokeAsync(Me.onBeginFaktureSch_GridDelegate, New Object() {Firma}, Me.onEndFaktureSch_GridDelegate, Me.onFaktureSch_GridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the firm and the two integer identifiers and returns the service's String reply
        ''' directly. The reply is the only output.
        ''' </summary>
        Public Function FaktureSch_FixJob(ByVal FirmaID As String, ByVal SCH_ID As Integer, ByVal FAZ_ID As Integer) As String Implements LineWin.CloudRM.ICloudRM.FaktureSch_FixJob
            Return MyBase.Channel.FaktureSch_FixJob(FirmaID, SCH_ID, FAZ_ID)
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureSch_FixJob(ByVal FirmaID As String, ByVal SCH_ID As Integer, ByVal FAZ_ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFaktureSch_FixJob
            Return MyBase.Channel.BeginFaktureSch_FixJob(FirmaID, SCH_ID, FAZ_ID, callback, asyncState)
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureSch_FixJob(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndFaktureSch_FixJob
            Return MyBase.Channel.EndFaktureSch_FixJob(result)
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 2 hold FirmaID, SCH_ID and FAZ_ID, in the order FaktureSch_FixJobAsync
        ''' packs them.
        ''' </summary>
        Private Function OnBeginFaktureSch_FixJob(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SCH_ID As Integer = CType(inValues(1),Integer)
            Dim FAZ_ID As Integer = CType(inValues(2),Integer)
            Return Me.BeginFaktureSch_FixJob(FirmaID, SCH_ID, FAZ_ID, callback, asyncState)
        End Function
        
        Private Function OnEndFaktureSch_FixJob(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFaktureSch_FixJob(result)
            ' Results(0) is the String reply.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnFaktureSch_FixJobCompleted(ByVal state As Object)
            ' The event is raised only when a handler is attached; otherwise the reply is dropped.
            If (Not (Me.FaktureSch_FixJobCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureSch_FixJobCompleted(Me, New FaktureSch_FixJobCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub FaktureSch_FixJobAsync(ByVal FirmaID As String, ByVal SCH_ID As Integer, ByVal FAZ_ID As Integer)
            Me.FaktureSch_FixJobAsync(FirmaID, SCH_ID, FAZ_ID, Nothing)
        End Sub
        
        Public Overloads Sub FaktureSch_FixJobAsync(ByVal FirmaID As String, ByVal SCH_ID As Integer, ByVal FAZ_ID As Integer, ByVal userState As Object)
            If (Me.onBeginFaktureSch_FixJobDelegate Is Nothing) Then
                Me.onBeginFaktureSch_FixJobDelegate = AddressOf Me.OnBeginFaktureSch_FixJob
            End If
            If (Me.onEndFaktureSch_FixJobDelegate Is Nothing) Then
                Me.onEndFaktureSch_FixJobDelegate = AddressOf Me.OnEndFaktureSch_FixJob
            End If
            If (Me.onFaktureSch_FixJobCompletedDelegate Is Nothing) Then
                Me.onFaktureSch_FixJobCompletedDelegate = AddressOf Me.OnFaktureSch_FixJobCompleted
            End If
            ' FirmaID, SCH_ID and FAZ_ID are passed in the order OnBeginFaktureSch_FixJob reads
            ' them.
            MyBase.InvokeAsync(Me.onBeginFaktureSch_FixJobDelegate, New Object() {FirmaID, SCH_ID, FAZ_ID}, Me.onEndFaktureSch_FixJobDelegate, Me.onFaktureSch_FixJobCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
