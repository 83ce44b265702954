' Client-side proxy for the CloudRMServisi service, built on WCF's ClientBase, where every
' operation can be called in three ways that all end at MyBase.Channel. The synchronous methods
' forward their arguments straight to the channel, and the Begin/End pair uses the channel's
' IAsyncResult pattern. The event-based XAsync method packs its arguments into an Object array and
' hands ClientBase.InvokeAsync three delegates it caches in fields: OnBeginX unpacks the array by
' position, OnEndX packs outputs into an array, and OnXCompleted raises the XCompleted event.
' Faktura_iz_Kalkulacije travels as a FaktureRequest/ServisiResponse message pair, with
' flat-parameter overloads that build the request and unpack the response.
Option Strict On
Option Explicit On


Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Begin delegate that InvokeAsync calls with the array built in
        ''' Fakture_IzmjenaPrimaocaAsync. It reads the values back by position (0 FirmaID, 1 uZagID,
        ''' 2 noviPrimalac, 3 noviOpis) and starts the Begin call with the callback and state that
        ''' InvokeAsync supplies. If the array order changes in one place but not the other, the
        ''' values are sent under the wrong parameters or the conversion throws.
        ''' </summary>
        Private Function OnBeginFakture_IzmjenaPrimaoca(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Option Strict On forces an explicit conversion from Object. A Nothing element stays
            ' Nothing for String; for Integer, VB's conversion turns it into 0.
            Dim inArgs As String = CType(inValues(0),String)
            Dim inArgs1 As Integer = CType(inValues(1),Integer)
            Dim inArgs2 As String = CType(inValues(2),String)
            Dim inArgs3 As String = CType(inValues(3),String)
            Return Me.BeginFakture_IzmjenaPrimaoca(inArgs, inArgs1, inArgs2, inArgs3, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The operation returns no value, so the result array is Nothing. An exception thrown by
        ''' the End call is not handled here; ClientBase hands it to the completed callback as the
        ''' Error of its event args.
        ''' </summary>
        Private Function OnEndFakture_IzmjenaPrimaoca(ByVal result As System.IAsyncResult) As Object()
            Call Me.EndFakture_IzmjenaPrimaoca(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Completion delegate: ClientBase passes an InvokeAsyncCompletedEventArgs as state. It
        ''' checks the VB hidden backing field of the event, so the event is raised only when a
        ''' handler is attached; otherwise the outcome, including any error, is dropped. There is no
        ''' result, so only Error, Cancelled and UserState are copied into plain
        ''' AsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnFakture_IzmjenaPrimaocaCompleted(ByVal state As Object)
            If (Not (Me.Fakture_IzmjenaPrimaocaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_IzmjenaPrimaocaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that starts the call with no userState, so handlers see UserState
        ''' as Nothing.
        ''' </summary>
        Public Overloads Sub Fakture_IzmjenaPrimaocaAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal noviPrimalac As String, ByVal noviOpis As String)
            Me.Fakture_IzmjenaPrimaocaAsync(FirmaID, uZagID, noviPrimalac, noviOpis, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each delegate field is filled on the first call and reused by every later call on this
        ''' client instance, so no new delegate objects are created per call. InvokeAsync returns at
        ''' once; the result arrives only through the Fakture_IzmjenaPrimaocaCompleted event.
        ''' </summary>
        Public Overloads Sub Fakture_IzmjenaPrimaocaAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal noviPrimalac As String, ByVal noviOpis As String, ByVal userState As Object)
            If (Me.onBeginFakture_IzmjenaPrimaocaDelegate Is Nothing) Then
                Me.onBeginFakture_IzmjenaPrimaocaDelegate = AddressOf Me.OnBeginFakture_IzmjenaPrimaoca
            End If
            If (Me.onEndFakture_IzmjenaPrimaocaDelegate Is Nothing) Then
                Me.onEndFakture_IzmjenaPrimaocaDelegate = AddressOf Me.OnEndFakture_IzmjenaPrimaoca
            End If
            If (Me.onFakture_IzmjenaPrimaocaCompletedDelegate Is Nothing) Then
                Me.onFakture_IzmjenaPrimaocaCompletedDelegate = AddressOf Me.OnFakture_IzmjenaPrimaocaCompleted
            End If
            ' The array order must match the indices read in OnBeginFakture_IzmjenaPrimaoca.
            MyBase.InvokeAsync(Me.onBeginFakture_IzmjenaPrimaocaDelegate, New Object() {FirmaID, uZagID, noviPrimalac, noviOpis}, Me.onEndFakture_IzmjenaPrimaocaDelegate, Me.onFakture_IzmjenaPrimaocaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: sends both arguments over the channel and returns the service's string as
        ''' received.
        ''' </summary>
        Public Function PovratNaloga_SamoRM(ByVal FirmaID As String, ByVal RMZ_ID As Integer) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.PovratNaloga_SamoRM
            Return MyBase.Channel.PovratNaloga_SamoRM(FirmaID, RMZ_ID)
        End Function
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides the Begin/End pair from default IntelliSense listings;
        ''' they remain callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPovratNaloga_SamoRM(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPovratNaloga_SamoRM
            Return MyBase.Channel.BeginPovratNaloga_SamoRM(FirmaID, RMZ_ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by BeginPovratNaloga_SamoRM and yields the string the
        ''' synchronous method would have returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPovratNaloga_SamoRM(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPovratNaloga_SamoRM
            Return MyBase.Channel.EndPovratNaloga_SamoRM(result)
        End Function
        
        ''' <summary>
        ''' Reads index 0 as FirmaID and index 1 as RMZ_ID, the order PovratNaloga_SamoRMAsync uses
        ''' when it builds the array.
        ''' </summary>
        Private Function OnBeginPovratNaloga_SamoRM(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inArgs As String = CType(inValues(0),String)
            Dim inArgs1 As Integer = CType(inValues(1),Integer)
            Return Me.BeginPovratNaloga_SamoRM(inArgs, inArgs1, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single string result so that it sits at index 0 of e.Results when
        ''' OnPovratNaloga_SamoRMCompleted builds its event args.
        ''' </summary>
        Private Function OnEndPovratNaloga_SamoRM(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPovratNaloga_SamoRM(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Unlike the operations without a return value, this one forwards e.Results into
        ''' PovratNaloga_SamoRMCompletedEventArgs so handlers can read the returned string.
        ''' </summary>
        Private Sub OnPovratNaloga_SamoRMCompleted(ByVal state As Object)
            If (Not (Me.PovratNaloga_SamoRMCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PovratNaloga_SamoRMCompleted(Me, New PovratNaloga_SamoRMCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PovratNaloga_SamoRMAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer)
            Me.PovratNaloga_SamoRMAsync(FirmaID, RMZ_ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the other Async methods; the three fields belong to this
        ''' operation alone.
        ''' </summary>
        Public Overloads Sub PovratNaloga_SamoRMAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal userState As Object)
            If (Me.onBeginPovratNaloga_SamoRMDelegate Is Nothing) Then
                Me.onBeginPovratNaloga_SamoRMDelegate = AddressOf Me.OnBeginPovratNaloga_SamoRM
            End If
            If (Me.onEndPovratNaloga_SamoRMDelegate Is Nothing) Then
                Me.onEndPovratNaloga_SamoRMDelegate = AddressOf Me.OnEndPovratNaloga_SamoRM
            End If
            If (Me.onPovratNaloga_SamoRMCompletedDelegate Is Nothing) Then
                Me.onPovratNaloga_SamoRMCompletedDelegate = AddressOf Me.OnPovratNaloga_SamoRMCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPovratNaloga_SamoRMDelegate, New Object() {FirmaID, RMZ_ID}, Me.onEndPovratNaloga_SamoRMDelegate, Me.onPovratNaloga_SamoRMCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef: the caller's value goes out with the request and the variable is
        ''' overwritten with whatever the channel writes back, alongside the returned DataSet for
        ''' the OdDat–DoDat range.
        ''' </summary>
        Public Function RM_Detalji_Knjizenja(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.RM_Detalji_Knjizenja
            Return MyBase.Channel.RM_Detalji_Knjizenja(FirmaID, OdDat, DoDat, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef here too, but in this split call only its outgoing value matters; the
        ''' value from the reply is delivered through EndRM_Detalji_Knjizenja.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRM_Detalji_Knjizenja(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRM_Detalji_Knjizenja
            Return MyBase.Channel.BeginRM_Detalji_Knjizenja(FirmaID, OdDat, DoDat, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The output message comes back through the ByRef sMessage that precedes the IAsyncResult,
        ''' and the DataSet is the return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRM_Detalji_Knjizenja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRM_Detalji_Knjizenja
            Return MyBase.Channel.EndRM_Detalji_Knjizenja(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Positions 0 FirmaID, 1 OdDat, 2 DoDat, 3 sMessage come from RM_Detalji_KnjizenjaAsync.
        ''' inArgs3 is a local, so anything written into it ByRef never reaches the Async caller's
        ''' variable.
        ''' </summary>
        Private Function OnBeginRM_Detalji_Knjizenja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inArgs As String = CType(inValues(0),String)
            Dim inArgs1 As Date = CType(inValues(1),Date)
            Dim inArgs2 As Date = CType(inValues(2),Date)
            Dim inArgs3 As String = CType(inValues(3),String)
            Return Me.BeginRM_Detalji_Knjizenja(inArgs, inArgs1, inArgs2, inArgs3, callback, asyncState)
        End Function
        
        Private Function OnEndRM_Detalji_Knjizenja(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization yields the type's default (Nothing for String) to
            ' give the ByRef variable a starting value before End fills it.
            Dim outArgs As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndRM_Detalji_Knjizenja(outArgs, result)
            ' Result order is fixed: index 0 is the output message and index 1 is the DataSet, so
            ' RM_Detalji_KnjizenjaCompletedEventArgs must read them in that order.
            Return New Object() {outArgs, retVal}
        End Function
        
        Private Sub OnRM_Detalji_KnjizenjaCompleted(ByVal state As Object)
            If (Not (Me.RM_Detalji_KnjizenjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent RM_Detalji_KnjizenjaCompleted(Me, New RM_Detalji_KnjizenjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In the event-based form sMessage is ByVal: the value is only sent, and the reply's
        ''' message is available only through the completed event's results.
        ''' </summary>
        Public Overloads Sub RM_Detalji_KnjizenjaAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String)
            Me.RM_Detalji_KnjizenjaAsync(FirmaID, OdDat, DoDat, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs the four inputs in the order OnBeginRM_Detalji_Knjizenja unpacks them, after
        ''' making sure the three cached delegates exist.
        ''' </summary>
        Public Overloads Sub RM_Detalji_KnjizenjaAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginRM_Detalji_KnjizenjaDelegate Is Nothing) Then
                Me.onBeginRM_Detalji_KnjizenjaDelegate = AddressOf Me.OnBeginRM_Detalji_Knjizenja
            End If
            If (Me.onEndRM_Detalji_KnjizenjaDelegate Is Nothing) Then
                Me.onEndRM_Detalji_KnjizenjaDelegate = AddressOf Me.OnEndRM_Detalji_Knjizenja
            End If
            If (Me.onRM_Detalji_KnjizenjaCompletedDelegate Is Nothing) Then
                Me.onRM_Detalji_KnjizenjaCompletedDelegate = AddressOf Me.OnRM_Detalji_KnjizenjaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginRM_Detalji_KnjizenjaDelegate, New Object() {FirmaID, OdDat, DoDat, sMessage}, Me.onEndRM_Detalji_KnjizenjaDelegate, Me.onRM_Detalji_KnjizenjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: the whole FaktureRequest is sent as one message and the whole
        ''' ServisiResponse comes back. It is hidden from default IntelliSense so callers see the
        ''' flat overload below instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Faktura_iz_Kalkulacije(ByVal request As LineWin.CloudRMServisi.FaktureRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Faktura_iz_Kalkulacije
            Return MyBase.Channel.Faktura_iz_Kalkulacije(request)
        End Function
        
        ''' <summary>
        ''' Flat overload outside the interface: copies the seven arguments into a new
        ''' FaktureRequest, sends it, and splits the reply. For example, a response with odgovor = 1
        ''' sets the caller's odgovor to 1 and returns the response's SMessgae string.
        ''' </summary>
        Public Function Faktura_iz_Kalkulacije(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal Kupac As String, ByVal DatDok As Date, ByVal SkladID As Short, ByVal VS As Short, ByVal DTStavke As System.Data.DataTable, ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.FaktureRequest = New LineWin.CloudRMServisi.FaktureRequest()
            inValue.FirmaID = FirmaID
            inValue.uZagID = uZagID
            inValue.Kupac = Kupac
            inValue.DatDok = DatDok
            inValue.SkladID = SkladID
            inValue.VS = VS
            inValue.DTStavke = DTStavke
            ' The cast to ICloudRMServisi makes the call go through the interface implementation,
            ' i.e. the request-based overload above, which uses MyBase.Channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Faktura_iz_Kalkulacije(inValue)
            ' A null response here would throw when odgovor is read, before any value is returned.
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktura_iz_Kalkulacije(ByVal request As LineWin.CloudRMServisi.FaktureRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginFaktura_iz_Kalkulacije
            Return MyBase.Channel.BeginFaktura_iz_Kalkulacije(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same FaktureRequest as the synchronous flat overload, field for field, so the
        ''' split form sends an identical message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktura_iz_Kalkulacije(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal Kupac As String, ByVal DatDok As Date, ByVal SkladID As Short, ByVal VS As Short, ByVal DTStavke As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.FaktureRequest = New LineWin.CloudRMServisi.FaktureRequest()
            inValue.FirmaID = FirmaID
            inValue.uZagID = uZagID
            inValue.Kupac = Kupac
            inValue.DatDok = DatDok
            inValue.SkladID = SkladID
            inValue.VS = VS
            inValue.DTStavke = DTStavke
            ' Routed through the interface so the request-based BeginFaktura_iz_Kalkulacije starts
            ' the channel call.
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginFaktura_iz_Kalkulacije(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktura_iz_Kalkulacije(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndFaktura_iz_Kalkulacije
            Return MyBase.Channel.EndFaktura_iz_Kalkulacije(result)
        End Function
        
        ''' <summary>
        ''' Counterpart of the flat Begin overload: ends the call through the interface and splits
        ''' the ServisiResponse, putting odgovor in the ByRef parameter and returning SMessgae.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktura_iz_Kalkulacije(ByVal result As System.IAsyncResult, ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndFaktura_iz_Kalkulacije(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Unpacks the seven-element array from Faktura_iz_KalkulacijeAsync: 0 FirmaID, 1 uZagID, 2
        ''' Kupac, 3 DatDok, 4 SkladID, 5 VS, 6 DTStavke, then uses the flat Begin overload to build
        ''' the request.
        ''' </summary>
        Private Function OnBeginFaktura_iz_Kalkulacije(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inArgs As String = CType(inValues(0),String)
            Dim inArgs1 As Integer = CType(inValues(1),Integer)
            Dim inArgs2 As String = CType(inValues(2),String)
            Dim inArgs3 As Date = CType(inValues(3),Date)
            ' SkladID and VS were boxed as Short by the Async method, so these conversions read
            ' them back without loss.
            Dim inArgs4 As Short = CType(inValues(4),Short)
            Dim inArgs5 As Short = CType(inValues(5),Short)
            ' The DataTable reference is passed on as is; no copy is made at this step.
            Dim inArgs6 As System.Data.DataTable = CType(inValues(6),System.Data.DataTable)
            Return Me.BeginFaktura_iz_Kalkulacije(inArgs, inArgs1, inArgs2, inArgs3, inArgs4, inArgs5, inArgs6, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' outArgs starts at the Integer default 0 and is overwritten by the flat End overload with
        ''' the response's odgovor.
        ''' </summary>
        Private Function OnEndFaktura_iz_Kalkulacije(ByVal result As System.IAsyncResult) As Object()
            Dim outArgs As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndFaktura_iz_Kalkulacije(result, outArgs)
            ' Index 0 holds odgovor and index 1 the SMessgae string, the order
            ' Faktura_iz_KalkulacijeCompletedEventArgs receives through e.Results.
            Return New Object() {outArgs, retVal}
        End Function
        
        ''' <summary>
        ''' Raised only when a handler is attached; the results array built in
        ''' OnEndFaktura_iz_Kalkulacije reaches handlers inside
        ''' Faktura_iz_KalkulacijeCompletedEventArgs together with Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnFaktura_iz_KalkulacijeCompleted(ByVal state As Object)
            If (Not (Me.Faktura_iz_KalkulacijeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Faktura_iz_KalkulacijeCompleted(Me, New Faktura_iz_KalkulacijeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Faktura_iz_KalkulacijeAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal Kupac As String, ByVal DatDok As Date, ByVal SkladID As Short, ByVal VS As Short, ByVal DTStavke As System.Data.DataTable)
            Me.Faktura_iz_KalkulacijeAsync(FirmaID, uZagID, Kupac, DatDok, SkladID, VS, DTStavke, Nothing)
        End Sub
        
        ''' <summary>
        ''' Goes through the flat overloads internally, so event-based callers never build a
        ''' FaktureRequest themselves.
        ''' </summary>
        Public Overloads Sub Faktura_iz_KalkulacijeAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal Kupac As String, ByVal DatDok As Date, ByVal SkladID As Short, ByVal VS As Short, ByVal DTStavke As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginFaktura_iz_KalkulacijeDelegate Is Nothing) Then
                Me.onBeginFaktura_iz_KalkulacijeDelegate = AddressOf Me.OnBeginFaktura_iz_Kalkulacije
            End If
            If (Me.onEndFaktura_iz_KalkulacijeDelegate Is Nothing) Then
                Me.onEndFaktura_iz_KalkulacijeDelegate = AddressOf Me.OnEndFaktura_iz_Kalkulacije
            End If
            If (Me.onFaktura_iz_KalkulacijeCompletedDelegate Is Nothing) Then
                Me.onFaktura_iz_KalkulacijeCompletedDelegate = AddressOf Me.OnFaktura_iz_KalkulacijeCompleted
            End If
            ' Seven inputs in the positions OnBeginFaktura_iz_Kalkulacije expects; adding a
            ' parameter means changing both places and the index list.
            MyBase.InvokeAsync(Me.onBeginFaktura_iz_KalkulacijeDelegate, New Object() {FirmaID, uZagID, Kupac, DatDok, SkladID, VS, DTStavke}, Me.onEndFaktura_iz_KalkulacijeDelegate, Me.onFaktura_iz_KalkulacijeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the firm and the two header IDs, uZagID and izZagID, and
        ''' returns the service's string.
        ''' </summary>
        Public Function Zaduge_SpajanjeDvijeKalkulacije(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal izZagID As Integer) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.Zaduge_SpajanjeDvijeKalkulacije
            Return MyBase.Channel.Zaduge_SpajanjeDvijeKalkulacije(FirmaID, uZagID, izZagID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZaduge_SpajanjeDvijeKalkulacije(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal izZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginZaduge_SpajanjeDvijeKalkulacije
            Return MyBase.Channel.BeginZaduge_SpajanjeDvijeKalkulacije(FirmaID, uZagID, izZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZaduge_SpajanjeDvijeKalkulacije(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndZaduge_SpajanjeDvijeKalkulacije
            Return MyBase.Channel.EndZaduge_SpajanjeDvijeKalkulacije(result)
        End Function
        
        ''' <summary>
        ''' Index 0 FirmaID, 1 uZagID, 2 izZagID, matching the array built in
        ''' Zaduge_SpajanjeDvijeKalkulacijeAsync. Swapping the two integers would still convert
        ''' cleanly but would send the IDs in reverse roles.
        ''' </summary>
        Private Function OnBeginZaduge_SpajanjeDvijeKalkulacije(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inArgs As String = CType(inValues(0),String)
            Dim inArgs1 As Integer = CType(inValues(1),Integer)
            Dim inArgs2 As Integer = CType(inValues(2),Integer)
            Return Me.BeginZaduge_SpajanjeDvijeKalkulacije(inArgs, inArgs1, inArgs2, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single string result goes to index 0 for
        ''' Zaduge_SpajanjeDvijeKalkulacijeCompletedEventArgs.
        ''' </summary>
        Private Function OnEndZaduge_SpajanjeDvijeKalkulacije(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndZaduge_SpajanjeDvijeKalkulacije(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards e.Results, so handlers get the returned string; if no handler is attached, the
        ''' result and any error are discarded.
        ''' </summary>
        Private Sub OnZaduge_SpajanjeDvijeKalkulacijeCompleted(ByVal state As Object)
            If (Not (Me.Zaduge_SpajanjeDvijeKalkulacijeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Zaduge_SpajanjeDvijeKalkulacijeCompleted(Me, New Zaduge_SpajanjeDvijeKalkulacijeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Zaduge_SpajanjeDvijeKalkulacijeAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal izZagID As Integer)
            Me.Zaduge_SpajanjeDvijeKalkulacijeAsync(FirmaID, uZagID, izZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches this operation's three delegates, then queues the call through
        ''' InvokeAsync with the three arguments in order.
        ''' </summary>
        Public Overloads Sub Zaduge_SpajanjeDvijeKalkulacijeAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal izZagID As Integer, ByVal userState As Object)
            If (Me.onBeginZaduge_SpajanjeDvijeKalkulacijeDelegate Is Nothing) Then
                Me.onBeginZaduge_SpajanjeDvijeKalkulacijeDelegate = AddressOf Me.OnBeginZaduge_SpajanjeDvijeKalkulacije
            End If
            If (Me.onEndZaduge_SpajanjeDvijeKalkulacijeDelegate Is Nothing) Then
                Me.onEndZaduge_SpajanjeDvijeKalkulacijeDelegate = AddressOf Me.OnEndZaduge_SpajanjeDvijeKalkulacije
            End If
            If (Me.onZaduge_SpajanjeDvijeKalkulacijeCompletedDelegate Is Nothing) Then
                Me.onZaduge_SpajanjeDvijeKalkulacijeCompletedDelegate = AddressOf Me.OnZaduge_SpajanjeDvijeKalkulacijeCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginZaduge_SpajanjeDvijeKalkulacijeDelegate, New Object() {FirmaID, uZagID, izZagID}, Me.onEndZaduge_SpajanjeDvijeKalkulacijeDelegate, Me.onZaduge_SpajanjeDvijeKalkulacijeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Operation without a return value: forwards FirmaID, FazID and Oznaka to the channel and
        ''' gives nothing back to the caller.
        ''' </summary>
        Public Sub RobniDokumenti_UbacivanjeOznaka(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String) Implements LineWin.CloudRMServisi.ICloudRMServisi.RobniDokumenti_UbacivanjeOznaka
            MyBase.Channel.RobniDokumenti_UbacivanjeOznaka(FirmaID, FazID, Oznaka)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRobniDokumenti_UbacivanjeOznaka(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRobniDokumenti_UbacivanjeOznaka
            Return MyBase.Channel.BeginRobniDokumenti_UbacivanjeOznaka(FirmaID, FazID, Oznaka, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndRobniDokumenti_UbacivanjeOznaka(ByVal result As System.IAsyncResult) Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRobniDokumenti_UbacivanjeOznaka
            MyBase.Channel.EndRobniDokumenti_UbacivanjeOznaka(result)
        End Sub
        
        ''' <summary>
        ''' Reads 0 FirmaID, 1 FazID, 2 Oznaka from the array built by
        ''' RobniDokumenti_UbacivanjeOznakaAsync.
        ''' </summary>
        Private Function OnBeginRobniDokumenti_UbacivanjeOznaka(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inArgs As String = CType(inValues(0),String)
            Dim inArgs1 As Integer = CType(inValues(1),Integer)
            Dim inArgs2 As String = CType(inValues(2),String)
            Return Me.BeginRobniDokumenti_UbacivanjeOznaka(inArgs, inArgs1, inArgs2, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' No return value exists, so the result array is Nothing; calling End still matters
        ''' because it completes the channel call and surfaces any exception.
        ''' </summary>
        Private Function OnEndRobniDokumenti_UbacivanjeOznaka(ByVal result As System.IAsyncResult) As Object()
            Call Me.EndRobniDokumenti_UbacivanjeOznaka(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Like the other void operation, it raises plain AsyncCompletedEventArgs, so handlers can
        ''' only check Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnRobniDokumenti_UbacivanjeOznakaCompleted(ByVal state As Object)
            If (Not (Me.RobniDokumenti_UbacivanjeOznakaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent RobniDokumenti_UbacivanjeOznakaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub RobniDokumenti_UbacivanjeOznakaAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String)
            Me.RobniDokumenti_UbacivanjeOznakaAsync(FirmaID, FazID, Oznaka, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here comes back unchanged as UserState in the completed event,
        ''' letting one handler tell several pending calls apart.
        ''' </summary>
        Public Overloads Sub RobniDokumenti_UbacivanjeOznakaAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String, ByVal userState As Object)
            If (Me.onBeginRobniDokumenti_UbacivanjeOznakaDelegate Is Nothing) Then
                Me.onBeginRobniDokumenti_UbacivanjeOznakaDelegate = AddressOf Me.OnBeginRobniDokumenti_UbacivanjeOznaka
            End If
            If (Me.onEndRobniDokumenti_UbacivanjeOznakaDelegate Is Nothing) Then
                Me.onEndRobniDokumenti_UbacivanjeOznakaDelegate = AddressOf Me.OnEndRobniDokumenti_UbacivanjeOznaka
            End If
            If (Me.onRobniDokumenti_UbacivanjeOznakaCompletedDelegate Is Nothing) Then
                Me.onRobniDokumenti_UbacivanjeOznakaCompletedDelegate = AddressOf Me.OnRobniDokumenti_UbacivanjeOznakaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginRobniDokumenti_UbacivanjeOznakaDelegate, New Object() {FirmaID, FazID, Oznaka}, Me.onEndRobniDokumenti_UbacivanjeOznakaDelegate, Me.onRobniDokumenti_UbacivanjeOznakaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the DataSet built by the service for the given firm and
        ''' SkladID, which is an Integer here rather than the Short used by Faktura_iz_Kalkulacije.
        ''' </summary>
        Public Function RN_OdStavkiPrijenosnice_PopulateDG(ByVal FirmaID As String, ByVal SkladID As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.RN_OdStavkiPrijenosnice_PopulateDG
            Return MyBase.Channel.RN_OdStavkiPrijenosnice_PopulateDG(FirmaID, SkladID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRN_OdStavkiPrijenosnice_PopulateDG(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRN_OdStavkiPrijenosnice_PopulateDG
            Return MyBase.Channel.BeginRN_OdStavkiPrijenosnice_PopulateDG(FirmaID, SkladID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRN_OdStavkiPrijenosnice_PopulateDG(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRN_OdStavkiPrijenosnice_PopulateDG
            Return MyBase.Channel.EndRN_OdStavkiPrijenosnice_PopulateDG(result)
        End Function
        
        ''' <summary>
        ''' Index 0 FirmaID and index 1 SkladID, boxed as Integer by
        ''' RN_OdStavkiPrijenosnice_PopulateDGAsync.
        ''' </summary>
        Private Function OnBeginRN_OdStavkiPrijenosnice_PopulateDG(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inArgs As String = CType(inValues(0),String)
            Dim inArgs1 As Integer = CType(inValues(1),Integer)
            Return Me.BeginRN_OdStavkiPrijenosnice_PopulateDG(inArgs, inArgs1, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet goes to index 0 of the results for
        ''' RN_OdStavkiPrijenosnice_PopulateDGCompletedEventArgs.
        ''' </summary>
        Private Function OnEndRN_OdStavkiPrijenosnice_PopulateDG(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndRN_OdStavkiPrijenosnice_PopulateDG(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised only when a handler is attached, passing the results array along with the error
        ''' and cancellation flags.
        ''' </summary>
        Private Sub OnRN_OdStavkiPrijenosnice_PopulateDGCompleted(ByVal state As Object)
            If (Not (Me.RN_OdStavkiPrijenosnice_PopulateDGCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent RN_OdStavkiPrijenosnice_PopulateDGCompleted(Me, New RN_OdStavkiPrijenosnice_PopulateDGCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub RN_OdStavkiPrijenosnice_PopulateDGAsync(ByVal FirmaID As String, ByVal SkladID As Integer)
            Me.RN_OdStavkiPrijenosnice_PopulateDGAsync(FirmaID, SkladID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same caching and InvokeAsync pattern; the completed event carries the DataSet once the
        ''' reply arrives.
        ''' </summary>
        Public Overloads Sub RN_OdStavkiPrijenosnice_PopulateDGAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal userState As Object)
            If (Me.onBeginRN_OdStavkiPrijenosnice_PopulateDGDelegate Is Nothing) Then
                Me.onBeginRN_OdStavkiPrijenosnice_PopulateDGDelegate = AddressOf Me.OnBeginRN_OdStavkiPrijenosnice_PopulateDG
            End If
            If (Me.onEndRN_OdStavkiPrijenosnice_PopulateDGDelegate Is Nothing) Then
                Me.onEndRN_OdStavkiPrijenosnice_PopulateDGDelegate = AddressOf Me.OnEndRN_OdStavkiPrijenosnice_PopulateDG
            End If
            If (Me.onRN_OdStavkiPrijenosnice_PopulateDGCompletedDelegate Is Nothing) Then
                Me.onRN_OdStavkiPrijenosnice_PopulateDGCompletedDelegate = AddressOf Me.OnRN_OdStavkiPrijenosnice_PopulateDGCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginRN_OdStavkiPrijenosnice_PopulateDGDelegate, New Object() {FirmaID, SkladID}, Me.onEndRN_OdStavkiPrijenosnice_PopulateDGDelegate, Me.onRN_OdStavkiPrijenosnice_PopulateDGCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends ZagID, OtacID and the NizDokumenata string as given, with no
        ''' checks or parsing on this side, and returns the service's string unchanged.
        ''' </summary>
        Public Function RN_OdStavkiPrijenosnice_Kreiraj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal NizDokumenata As String) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.RN_OdStavkiPrijenosnice_Kreiraj
            Return MyBase.Channel.RN_OdStavkiPrijenosnice_Kreiraj(FirmaID, ZagID, OtacID, NizDokumenata)
        End Function
    End Class
End Namespace
