' Adds two service operations to the partial client class and defines the request and response
' classes for several other operations. Each operation can be called in three ways: synchronously,
' as a Begin/End pair, or through an Async method plus a Completed event. The Async path works
' like this. The Async method lazily caches three delegates, packs its arguments into an Object
' array and hands everything to ClientBase.InvokeAsync. InvokeAsync calls the OnBegin method,
' which unpacks the array by index and calls Begin. Once the call finishes it calls OnEnd, which
' calls End and wraps any result. Finally the OnCompleted callback raises the public event.
Option Strict On
Option Explicit On


Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Created on the first Async call and reused by every later call on this client instance.
        ''' InvokeAsync uses it to start the call.
        ''' </summary>
        Private onBeginRN_OdStavkiPrijenosnice_KreirajDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Called by InvokeAsync once the call finishes. It turns the service result into the
        ''' Object array that reaches the completion callback.
        ''' </summary>
        Private onEndRN_OdStavkiPrijenosnice_KreirajDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' InvokeAsync runs this callback through the AsyncOperation it creates. Its state argument
        ''' is an InvokeAsyncCompletedEventArgs.
        ''' </summary>
        Private onRN_OdStavkiPrijenosnice_KreirajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRobniDokumenti_UbacivanjeOznakaPrijenosniceDelegate As BeginOperationDelegate
        
        Private onEndRobniDokumenti_UbacivanjeOznakaPrijenosniceDelegate As EndOperationDelegate
        
        Private onRobniDokumenti_UbacivanjeOznakaPrijenosniceCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised only from OnRN_OdStavkiPrijenosnice_KreirajCompleted. Handlers see the
        ''' operation's String result wrapped in the event args, together with any error.
        ''' </summary>
        Public Event RN_OdStavkiPrijenosnice_KreirajCompleted As System.EventHandler(Of RN_OdStavkiPrijenosnice_KreirajCompletedEventArgs)
        
        ''' <summary>
        ''' Uses the plain AsyncCompletedEventArgs because this operation has no return value, so
        ''' only error, cancellation and user state reach handlers.
        ''' </summary>
        Public Event RobniDokumenti_UbacivanjeOznakaPrijenosniceCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<remarks/>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRN_OdStavkiPrijenosnice_Kreiraj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal NizDokumenata As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRN_OdStavkiPrijenosnice_Kreiraj
            ' Passes callback and asyncState to the channel unchanged. The caller must pass the
            ' returned IAsyncResult to EndRN_OdStavkiPrijenosnice_Kreiraj to get the result.
            Return MyBase.Channel.BeginRN_OdStavkiPrijenosnice_Kreiraj(FirmaID, ZagID, OtacID, NizDokumenata, callback, asyncState)
        End Function
        
        '''<remarks/>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRN_OdStavkiPrijenosnice_Kreiraj(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRN_OdStavkiPrijenosnice_Kreiraj
            ' Under the Begin/End pattern, End waits for the call to finish and throws any error
            ' the call produced, so errors surface here rather than in Begin.
            Return MyBase.Channel.EndRN_OdStavkiPrijenosnice_Kreiraj(result)
        End Function
        
        ''' <summary>
        ''' The indexes 0 to 3 must match the order in which RN_OdStavkiPrijenosnice_KreirajAsync
        ''' builds inValues (FirmaID, ZagID, OtacID, NizDokumenata). If that order changes, values
        ''' land in the wrong parameters or fail to convert.
        ''' </summary>
        Private Function OnBeginRN_OdStavkiPrijenosnice_Kreiraj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim OtacID As Integer = CType(inValues(2),Integer)
            Dim NizDokumenata As String = CType(inValues(3),String)
            Return Me.BeginRN_OdStavkiPrijenosnice_Kreiraj(FirmaID, ZagID, OtacID, NizDokumenata, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single String result in a one-element array. InvokeAsync passes that array
        ''' back as e.Results in the completion state.
        ''' </summary>
        Private Function OnEndRN_OdStavkiPrijenosnice_Kreiraj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndRN_OdStavkiPrijenosnice_Kreiraj(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' If no handler is attached, the completion is dropped silently, including any error
        ''' stored in the state.
        ''' </summary>
        Private Sub OnRN_OdStavkiPrijenosnice_KreirajCompleted(ByVal state As Object)
            ' Reads the hidden ...Event field that Visual Basic declares behind the event, to see
            ' whether any handler is subscribed.
            If (Not (Me.RN_OdStavkiPrijenosnice_KreirajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' e.Error is set when the End call threw. In that case handlers should check Error
                ' before reading the result.
                RaiseEvent RN_OdStavkiPrijenosnice_KreirajCompleted(Me, New RN_OdStavkiPrijenosnice_KreirajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RN_OdStavkiPrijenosnice_KreirajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal NizDokumenata As String)
            ' Passes Nothing as userState, so handlers cannot tell overlapping calls apart by
            ' their state.
            Me.RN_OdStavkiPrijenosnice_KreirajAsync(FirmaID, ZagID, OtacID, NizDokumenata, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RN_OdStavkiPrijenosnice_KreirajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal NizDokumenata As String, ByVal userState As Object)
            ' The three delegates are created once per instance and then reused, so repeated calls
            ' do not allocate new delegates.
            If (Me.onBeginRN_OdStavkiPrijenosnice_KreirajDelegate Is Nothing) Then
                Me.onBeginRN_OdStavkiPrijenosnice_KreirajDelegate = AddressOf Me.OnBeginRN_OdStavkiPrijenosnice_Kreiraj
            End If
            If (Me.onEndRN_OdStavkiPrijenosnice_KreirajDelegate Is Nothing) Then
                Me.onEndRN_OdStavkiPrijenosnice_KreirajDelegate = AddressOf Me.OnEndRN_OdStavkiPrijenosnice_Kreiraj
            End If
            If (Me.onRN_OdStavkiPrijenosnice_KreirajCompletedDelegate Is Nothing) Then
                Me.onRN_OdStavkiPrijenosnice_KreirajCompletedDelegate = AddressOf Me.OnRN_OdStavkiPrijenosnice_KreirajCompleted
            End If
            ' Returns without waiting. The outcome arrives only through
            ' RN_OdStavkiPrijenosnice_KreirajCompleted. The integer arguments are boxed into the
            ' Object array here and unboxed again in OnBeginRN_OdStavkiPrijenosnice_Kreiraj.
            MyBase.InvokeAsync(Me.onBeginRN_OdStavkiPrijenosnice_KreirajDelegate, New Object() {FirmaID, ZagID, OtacID, NizDokumenata}, Me.onEndRN_OdStavkiPrijenosnice_KreirajDelegate, Me.onRN_OdStavkiPrijenosnice_KreirajCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Sub RobniDokumenti_UbacivanjeOznakaPrijenosnice(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String, ByVal OtacID As Integer) Implements LineWin.CloudRMServisi.ICloudRMServisi.RobniDokumenti_UbacivanjeOznakaPrijenosnice
            ' Synchronous form: blocks the calling thread until the service replies or the channel
            ' throws. There is no return value.
            MyBase.Channel.RobniDokumenti_UbacivanjeOznakaPrijenosnice(FirmaID, FazID, Oznaka, OtacID)
        End Sub
        
        '''<remarks/>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRobniDokumenti_UbacivanjeOznakaPrijenosnice(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String, ByVal OtacID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRobniDokumenti_UbacivanjeOznakaPrijenosnice
            ' Forwards to the channel with callback and asyncState unchanged. The returned
            ' IAsyncResult must later go to EndRobniDokumenti_UbacivanjeOznakaPrijenosnice.
            Return MyBase.Channel.BeginRobniDokumenti_UbacivanjeOznakaPrijenosnice(FirmaID, FazID, Oznaka, OtacID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndRobniDokumenti_UbacivanjeOznakaPrijenosnice(ByVal result As System.IAsyncResult) Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRobniDokumenti_UbacivanjeOznakaPrijenosnice
            ' Returns nothing, but it must still be called to complete the operation and to
            ' observe any error it raised.
            MyBase.Channel.EndRobniDokumenti_UbacivanjeOznakaPrijenosnice(result)
        End Sub
        
        ''' <summary>
        ''' The indexes must match the array built in
        ''' RobniDokumenti_UbacivanjeOznakaPrijenosniceAsync: FirmaID 0, FazID 1, Oznaka 2, OtacID
        ''' 3.
        ''' </summary>
        Private Function OnBeginRobniDokumenti_UbacivanjeOznakaPrijenosnice(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim Oznaka As String = CType(inValues(2),String)
            Dim OtacID As Integer = CType(inValues(3),Integer)
            Return Me.BeginRobniDokumenti_UbacivanjeOznakaPrijenosnice(FirmaID, FazID, Oznaka, OtacID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because there is no output.
        ''' OnRobniDokumenti_UbacivanjeOznakaPrijenosniceCompleted never reads Results, so nothing
        ''' depends on an array here.
        ''' </summary>
        Private Function OnEndRobniDokumenti_UbacivanjeOznakaPrijenosnice(ByVal result As System.IAsyncResult) As Object()
            Me.EndRobniDokumenti_UbacivanjeOznakaPrijenosnice(result)
            Return Nothing
        End Function
        
        Private Sub OnRobniDokumenti_UbacivanjeOznakaPrijenosniceCompleted(ByVal state As Object)
            ' If no handler is subscribed, the completion and any error are discarded.
            If (Not (Me.RobniDokumenti_UbacivanjeOznakaPrijenosniceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' Only error, cancellation flag and user state are forwarded, since the operation
                ' returns nothing.
                RaiseEvent RobniDokumenti_UbacivanjeOznakaPrijenosniceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RobniDokumenti_UbacivanjeOznakaPrijenosniceAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String, ByVal OtacID As Integer)
            ' Uses Nothing as userState, like the shorter RN_OdStavkiPrijenosnice_KreirajAsync
            ' overload.
            Me.RobniDokumenti_UbacivanjeOznakaPrijenosniceAsync(FirmaID, FazID, Oznaka, OtacID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RobniDokumenti_UbacivanjeOznakaPrijenosniceAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String, ByVal OtacID As Integer, ByVal userState As Object)
            ' Lazy creation, as in RN_OdStavkiPrijenosnice_KreirajAsync. Later calls reuse the
            ' same delegates.
            If (Me.onBeginRobniDokumenti_UbacivanjeOznakaPrijenosniceDelegate Is Nothing) Then
                Me.onBeginRobniDokumenti_UbacivanjeOznakaPrijenosniceDelegate = AddressOf Me.OnBeginRobniDokumenti_UbacivanjeOznakaPrijenosnice
            End If
            If (Me.onEndRobniDokumenti_UbacivanjeOznakaPrijenosniceDelegate Is Nothing) Then
                Me.onEndRobniDokumenti_UbacivanjeOznakaPrijenosniceDelegate = AddressOf Me.OnEndRobniDokumenti_UbacivanjeOznakaPrijenosnice
            End If
            If (Me.onRobniDokumenti_UbacivanjeOznakaPrijenosniceCompletedDelegate Is Nothing) Then
                Me.onRobniDokumenti_UbacivanjeOznakaPrijenosniceCompletedDelegate = AddressOf Me.OnRobniDokumenti_UbacivanjeOznakaPrijenosniceCompleted
            End If
            ' Starts the call and returns at once. Completion is reported only through
            ' RobniDokumenti_UbacivanjeOznakaPrijenosniceCompleted.
            MyBase.InvokeAsync(Me.onBeginRobniDokumenti_UbacivanjeOznakaPrijenosniceDelegate, New Object() {FirmaID, FazID, Oznaka, OtacID}, Me.onEndRobniDokumenti_UbacivanjeOznakaPrijenosniceDelegate, Me.onRobniDokumenti_UbacivanjeOznakaPrijenosniceCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace

Namespace CloudRM
    
    ''' <summary>
    ''' Wrapped message contract: body members are written inside one element named
    ''' RobnoPopulateRequest, and FirmaID travels as a SOAP header outside that element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoPopulateRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoPopulateRequest
        
        ''' <summary>
        ''' A header rather than a body member, so the service reads it from the message headers.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Order values 0 to 5 fix the element sequence inside the wrapper. Renumbering them
        ''' changes the message layout the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Godina As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Konto As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Mjesec As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public VD As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public Vrsta As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public Juzer As String
        
        ''' <summary>
        ''' Leaves every field at its default: Nothing for the strings and 0 for the Short fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. The Me qualifier separates the
        ''' field from the parameter that shadows it.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Godina = Godina
            Me.Konto = Konto
            Me.Mjesec = Mjesec
            Me.VD = VD
            Me.Vrsta = Vrsta
            Me.Juzer = Juzer
        End Sub
    End Class
    
    ''' <summary>
    ''' All three members are headers, so the RobnoRequest wrapper element in the body carries no
    ''' child elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Niz As String
        
        ''' <summary>
        ''' A Short header. If it is never set, it is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public xTip As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Niz = Niz
            Me.xTip = xTip
        End Sub
    End Class
    
    ''' <summary>
    ''' Like RobnoRequest, every member is a header, so the request body holds only the empty
    ''' RobnoStavkeRequest3 wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoStavkeRequest3", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoStavkeRequest3
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public OtacZagID As Integer
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public ZagID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order is OtacZagID then ZagID. Swapping two Integer arguments here compiles
        ''' without error but sends the values in the wrong headers.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.OtacZagID = OtacZagID
            Me.ZagID = ZagID
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries FirmaID as a header and seven body members ordered 0 to 6 inside the EvidReq
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EvidReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class EvidReq
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public zaSifru As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public staID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public zagID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public iNacin As Byte
        
        ''' <summary>
        ''' Date is a value type, so after the parameterless constructor it holds Date.MinValue
        ''' rather than Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public DatumNaDan As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public ulaziIzlazi As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public sklad_OdobrenjeID As Integer
        
        ''' <summary>
        ''' Leaves zaSifru Nothing, the integers and bytes 0, and DatumNaDan at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal zaSifru As String, ByVal staID As Integer, ByVal zagID As Integer, ByVal iNacin As Byte, ByVal DatumNaDan As Date, ByVal ulaziIzlazi As Byte, ByVal sklad_OdobrenjeID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.zaSifru = zaSifru
            Me.staID = staID
            Me.zagID = zagID
            Me.iNacin = iNacin
            Me.DatumNaDan = DatumNaDan
            Me.ulaziIzlazi = ulaziIzlazi
            Me.sklad_OdobrenjeID = sklad_OdobrenjeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Header FirmaID plus two body members. RobnoPrintReports2Req has the same layout with PodVD
    ''' added at Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoPrintReportsReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoPrintReportsReq
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public RMZ_ID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public xSort As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.RMZ_ID = RMZ_ID
            Me.xSort = xSort
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoPrintReports2Req", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoPrintReports2Req
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public RMZ_ID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public xSort As String
        
        ''' <summary>
        ''' This extra body member is what separates RobnoPrintReports2Req from
        ''' RobnoPrintReportsReq, which otherwise share layout and order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public PodVD As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String, ByVal PodVD As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.RMZ_ID = RMZ_ID
            Me.xSort = xSort
            Me.PodVD = PodVD
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper element is named XML_RM_Import, not after the class. Unlike the classes above,
    ''' FirmaID is a body member here, not a header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="XML_RM_Import", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class XML_RM_ImportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' The XmlElement attribute marks the byte array as base64Binary for XML serialization, so
        ''' the bytes travel as base64 text inside the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public data() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the passed array reference as is. Changes the caller makes to that array before
        ''' sending show up in the message.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal data() As Byte)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.data = data
        End Sub
    End Class
    
    ''' <summary>
    ''' All fourteen members are body elements ordered 0 to 13 inside the Report_LagerLista_Byte
    ''' wrapper, with no header. isZIP and sMessage also appear in Report_LagerLista_ByteResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_LagerLista_Byte", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Report_LagerLista_ByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Sklad As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public NizGrupa As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public WithDnevna As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public SamoSaStanjem As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public SortPoNazivu As Boolean
        
        ''' <summary>
        ''' A non-nullable Date. When not set, Date.MinValue is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public NaDan As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public VrstaCijene As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public VrstaJM As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public ImaLicencuLom As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public Grupa_Proizvodjac As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public VPCBruto As Short
        
        ''' <summary>
        ''' Sent in the request and also returned in the response at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public isZIP As Boolean
        
        ''' <summary>
        ''' Appears in both the request (Order 13) and the response (Order 2).
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The fourteen parameters follow the Order values of the fields. Several adjacent Short
        ''' and Boolean parameters can be swapped without a compile error.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Sklad As Short, ByVal NizGrupa As String, ByVal WithDnevna As Boolean, ByVal SamoSaStanjem As Short, ByVal SortPoNazivu As Boolean, ByVal NaDan As Date, ByVal VrstaCijene As Short, ByVal VrstaJM As Short, ByVal ImaLicencuLom As Short, ByVal Grupa_Proizvodjac As Short, ByVal VPCBruto As Short, ByVal isZIP As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Sklad = Sklad
            Me.NizGrupa = NizGrupa
            Me.WithDnevna = WithDnevna
            Me.SamoSaStanjem = SamoSaStanjem
            Me.SortPoNazivu = SortPoNazivu
            Me.NaDan = NaDan
            Me.VrstaCijene = VrstaCijene
            Me.VrstaJM = VrstaJM
            Me.ImaLicencuLom = ImaLicencuLom
            Me.Grupa_Proizvodjac = Grupa_Proizvodjac
            Me.VPCBruto = VPCBruto
            Me.isZIP = isZIP
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message wrapped in a Report_LagerLista_ByteResponse element. It returns the byte
    ''' result together with isZIP and sMessage, both also sent in Report_LagerLista_ByteRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_LagerLista_ByteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Report_LagerLista_ByteResponse
        
        ''' <summary>
        ''' The result bytes are typed base64Binary, so they arrive as base64 text and are read back
        ''' into the array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Report_LagerLista_ByteResult() As Byte
        
        ''' <summary>
        ''' Read back from the reply, so its value can differ from the isZIP that was sent in the
        ''' request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public isZIP As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets all three body members at once. The byte array reference is stored without copying.
        ''' </summary>
        Public Sub New(ByVal Report_LagerLista_ByteResult() As Byte, ByVal isZIP As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.Report_LagerLista_ByteResult = Report_LagerLista_ByteResult
            Me.isZIP = isZIP
            Me.sMessage = sMessage
        End Sub
    End Class
    
End Namespace
