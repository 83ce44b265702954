' Wraps two remote services as client proxies built on the platform's ClientBase, so the rest of
' the program calls ordinary methods while a channel carries the messages. In the first namespace
' each operation appears twice. A hidden member takes a whole request object and forwards it to
' the channel. A public overload takes loose arguments, copies them into a new request, calls the
' hidden member through the service interface, and splits the reply into a Long return value plus
' ByRef outputs that include the reply's stream. The second namespace adds two message classes
' whose fields map to SOAP headers or body parts, a client that uses them the same way for one
' operation, and four operations passed straight through with plain parameters. A client instance
' shares nothing between calls except its channel, so it needs a usable endpoint before any
' operation is called.
Namespace CloudRefreshStream
    
    ''' <summary>
    ''' Each proxy instance owns one channel to the service, and ClientBase opens it on the first
    ''' use of Channel. The caller must close or abort the instance when finished, because the proxy
    ''' never does so itself. Every operation below is sent and answered synchronously on the
    ''' calling thread.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRefreshStreamClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRefreshStream.ICloudRefreshStream)
        Implements LineWin.CloudRefreshStream.ICloudRefreshStream
        
        ''' <summary>
        ''' Takes both binding and address from the application configuration entry for this
        ''' contract. If the configuration offers no usable endpoint, construction throws instead of
        ''' the first call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks one named endpoint element from configuration, which matters when several
        ''' endpoints are configured for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration element but replaces its address with the
        ''' given URI string. This lets one configured binding point at a different server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the EndpointAddress object can also carry identity and
        ''' address headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, so no configuration entry is read at all. The
        ''' binding and the address scheme must match, or the channel cannot be created.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense by the Advanced attribute. This is the message-level form that
        ''' the public overload below calls. It hands the request object to the channel unchanged,
        ''' so a fault or communication error from the service surfaces here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Refresh_SkladCijene_PripremniCjenovnik(ByVal request As LineWin.CloudRefreshStream.DownloadDobavCijene) As LineWin.CloudRefreshStream.RemoteFileInfo Implements LineWin.CloudRefreshStream.ICloudRefreshStream.Refresh_SkladCijene_PripremniCjenovnik
            Return MyBase.Channel.Refresh_SkladCijene_PripremniCjenovnik(request)
        End Function
        
        ''' <summary>
        ''' Flattens the call for callers. The three arguments fill a new DownloadDobavCijene, the
        ''' reply's table name and stream come back through the ByRef parameters, and the reply's
        ''' DuzinaDobijena becomes the return value. The stream is handed over as received, and this
        ''' method neither reads nor closes it, so the caller owns it.
        ''' </summary>
        Public Function Refresh_SkladCijene_PripremniCjenovnik(ByVal FirmaID As String, ByVal Dobav As String, ByVal Juzer As String, ByRef ImeTabliceZaDownload As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.DownloadDobavCijene = New LineWin.CloudRefreshStream.DownloadDobavCijene()
            inValue.FirmaID = FirmaID
            inValue.Dobav = Dobav
            inValue.Juzer = Juzer
            ' Goes through the interface so that the request-object form above runs. If that call
            ' throws, both ByRef arguments keep whatever values the caller passed in, because they
            ' are assigned only after a reply exists.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).Refresh_SkladCijene_PripremniCjenovnik(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            FileByteStream = retVal.FileByteStream
            ' The Long result is taken straight from the reply with no check, so any meaning of
            ' zero or negative values belongs to the service.
            Return retVal.DuzinaDobijena
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Refresh_SkladCijene_Stream(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo Implements LineWin.CloudRefreshStream.ICloudRefreshStream.Refresh_SkladCijene_Stream
            Return MyBase.Channel.Refresh_SkladCijene_Stream(request)
        End Function
        
        ''' <summary>
        ''' Each argument is copied to the DownloadRequest field of the same name. Nothing is
        ''' validated or defaulted here, so an empty FirmaGuid or a Nothing string is sent as given.
        ''' The output handling matches the three-argument operation above.
        ''' </summary>
        Public Function Refresh_SkladCijene_Stream(ByVal Datum As Date, ByVal FirmaGuid As String, ByVal Lr1035 As String, ByVal Lr1077 As String, ByVal Lr253 As String, ByVal Tip As Integer, ByVal UserName As String, ByVal clientCheckSum As String, ByVal ImeFajlaDownloadRequesta As String, ByRef ImeTabliceZaDownload As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.DownloadRequest = New LineWin.CloudRefreshStream.DownloadRequest()
            ' Date is a value type, so this field is always set. A caller that never assigned its
            ' Date variable sends the type's default, the first day of year 1.
            inValue.Datum = Datum
            inValue.FirmaGuid = FirmaGuid
            inValue.Lr1035 = Lr1035
            inValue.Lr1077 = Lr1077
            inValue.Lr253 = Lr253
            ' Tip is an Integer and is copied without any range check. Whatever values are
            ' meaningful are decided by the service.
            inValue.Tip = Tip
            inValue.UserName = UserName
            inValue.clientCheckSum = clientCheckSum
            inValue.ImeFajlaDownloadRequesta = ImeFajlaDownloadRequesta
            ' The reply has the same RemoteFileInfo shape as the DownloadDobavCijene operations,
            ' so unpacking is identical.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).Refresh_SkladCijene_Stream(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            ' The same reply object supplies both outputs and the return value, so they always
            ' describe one response.
            FileByteStream = retVal.FileByteStream
            Return retVal.DuzinaDobijena
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Refresh_SkladCijene_Stream_GZip(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo Implements LineWin.CloudRefreshStream.ICloudRefreshStream.Refresh_SkladCijene_Stream_GZip
            Return MyBase.Channel.Refresh_SkladCijene_Stream_GZip(request)
        End Function
        
        ''' <summary>
        ''' The argument list and reply handling are identical to the non-GZip form. Whatever the
        ''' name suggests about compression, this proxy does nothing to the stream, so any decoding
        ''' falls to whoever reads FileByteStream.
        ''' </summary>
        Public Function Refresh_SkladCijene_Stream_GZip(ByVal Datum As Date, ByVal FirmaGuid As String, ByVal Lr1035 As String, ByVal Lr1077 As String, ByVal Lr253 As String, ByVal Tip As Integer, ByVal UserName As String, ByVal clientCheckSum As String, ByVal ImeFajlaDownloadRequesta As String, ByRef ImeTabliceZaDownload As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.DownloadRequest = New LineWin.CloudRefreshStream.DownloadRequest()
            inValue.Datum = Datum
            inValue.FirmaGuid = FirmaGuid
            inValue.Lr1035 = Lr1035
            inValue.Lr1077 = Lr1077
            inValue.Lr253 = Lr253
            inValue.Tip = Tip
            inValue.UserName = UserName
            inValue.clientCheckSum = clientCheckSum
            inValue.ImeFajlaDownloadRequesta = ImeFajlaDownloadRequesta
            ' Invokes the GZip operation through the interface. A caller who swaps between this
            ' and the plain form changes only which service operation answers.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).Refresh_SkladCijene_Stream_GZip(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            FileByteStream = retVal.FileByteStream
            Return retVal.DuzinaDobijena
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DownloadPolitike(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo Implements LineWin.CloudRefreshStream.ICloudRefreshStream.DownloadPolitike
            Return MyBase.Channel.DownloadPolitike(request)
        End Function
        
        ''' <summary>
        ''' All nine request fields are filled even if this operation uses only some of them.
        ''' Passing Nothing for an unused string is copied through like any other value.
        ''' </summary>
        Public Function DownloadPolitike(ByVal Datum As Date, ByVal FirmaGuid As String, ByVal Lr1035 As String, ByVal Lr1077 As String, ByVal Lr253 As String, ByVal Tip As Integer, ByVal UserName As String, ByVal clientCheckSum As String, ByVal ImeFajlaDownloadRequesta As String, ByRef ImeTabliceZaDownload As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.DownloadRequest = New LineWin.CloudRefreshStream.DownloadRequest()
            inValue.Datum = Datum
            inValue.FirmaGuid = FirmaGuid
            inValue.Lr1035 = Lr1035
            inValue.Lr1077 = Lr1077
            inValue.Lr253 = Lr253
            inValue.Tip = Tip
            inValue.UserName = UserName
            inValue.clientCheckSum = clientCheckSum
            inValue.ImeFajlaDownloadRequesta = ImeFajlaDownloadRequesta
            ' The reply is unpacked exactly as in the Stream overloads, so the table name and
            ' stream arrive through the ByRef parameters.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).DownloadPolitike(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            FileByteStream = retVal.FileByteStream
            Return retVal.DuzinaDobijena
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Refresh_CjenovniciDobav_Stream(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo Implements LineWin.CloudRefreshStream.ICloudRefreshStream.Refresh_CjenovniciDobav_Stream
            Return MyBase.Channel.Refresh_CjenovniciDobav_Stream(request)
        End Function
        
        ''' <summary>
        ''' Same nine inputs and the same three outputs as the other DownloadRequest overloads. Only
        ''' the interface member called differs.
        ''' </summary>
        Public Function Refresh_CjenovniciDobav_Stream(ByVal Datum As Date, ByVal FirmaGuid As String, ByVal Lr1035 As String, ByVal Lr1077 As String, ByVal Lr253 As String, ByVal Tip As Integer, ByVal UserName As String, ByVal clientCheckSum As String, ByVal ImeFajlaDownloadRequesta As String, ByRef ImeTabliceZaDownload As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.DownloadRequest = New LineWin.CloudRefreshStream.DownloadRequest()
            inValue.Datum = Datum
            inValue.FirmaGuid = FirmaGuid
            inValue.Lr1035 = Lr1035
            inValue.Lr1077 = Lr1077
            inValue.Lr253 = Lr253
            inValue.Tip = Tip
            inValue.UserName = UserName
            inValue.clientCheckSum = clientCheckSum
            inValue.ImeFajlaDownloadRequesta = ImeFajlaDownloadRequesta
            ' If the service faults, no output is written and the exception propagates to the
            ' caller unchanged.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).Refresh_CjenovniciDobav_Stream(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            FileByteStream = retVal.FileByteStream
            Return retVal.DuzinaDobijena
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Refresh_CjenovniciDobav_Jedan(ByVal request As LineWin.CloudRefreshStream.DownloadDobavCijene) As LineWin.CloudRefreshStream.RemoteFileInfo Implements LineWin.CloudRefreshStream.ICloudRefreshStream.Refresh_CjenovniciDobav_Jedan
            Return MyBase.Channel.Refresh_CjenovniciDobav_Jedan(request)
        End Function
        
        ''' <summary>
        ''' Copies FirmaID, Dobav and Juzer into a fresh request. The return value and ByRef outputs
        ''' follow the same pattern as the first operation in this class.
        ''' </summary>
        Public Function Refresh_CjenovniciDobav_Jedan(ByVal FirmaID As String, ByVal Dobav As String, ByVal Juzer As String, ByRef ImeTabliceZaDownload As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.DownloadDobavCijene = New LineWin.CloudRefreshStream.DownloadDobavCijene()
            inValue.FirmaID = FirmaID
            inValue.Dobav = Dobav
            inValue.Juzer = Juzer
            ' Calls the request-object form through the interface. A fresh request object is built
            ' per call, so concurrent calls do not share request state.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).Refresh_CjenovniciDobav_Jedan(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            FileByteStream = retVal.FileByteStream
            Return retVal.DuzinaDobijena
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RM_Statistika4(ByVal request As LineWin.CloudRefreshStream.StatistikaReq) As LineWin.CloudRefreshStream.RemoteFileInfo2 Implements LineWin.CloudRefreshStream.ICloudRefreshStream.RM_Statistika4
            Return MyBase.Channel.RM_Statistika4(request)
        End Function
        
        ''' <summary>
        ''' Returns three outputs instead of two: besides the table name and stream, the reply's
        ''' sOdgovor is passed back through a ByRef string. Profit is a Short and is copied
        ''' unchanged.
        ''' </summary>
        Public Function RM_Statistika4(ByVal FirmaID As String, ByVal Jezik As String, ByVal Profit As Short, ByRef ImeTabliceZaDownload As String, ByRef sOdgovor As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.StatistikaReq = New LineWin.CloudRefreshStream.StatistikaReq()
            inValue.FirmaID = FirmaID
            inValue.Jezik = Jezik
            inValue.Profit = Profit
            ' RemoteFileInfo2 must expose ImeTabliceZaDownload, sOdgovor, FileByteStream and
            ' DuzinaDobijena, since all four are read just below.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo2 = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).RM_Statistika4(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            ' sOdgovor is assigned before the stream. All outputs are written only after a
            ' successful reply.
            sOdgovor = retVal.sOdgovor
            FileByteStream = retVal.FileByteStream
            Return retVal.DuzinaDobijena
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Refresh_SkladCijene_Stream_Aktivni(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo Implements LineWin.CloudRefreshStream.ICloudRefreshStream.Refresh_SkladCijene_Stream_Aktivni
            Return MyBase.Channel.Refresh_SkladCijene_Stream_Aktivni(request)
        End Function
        
        ''' <summary>
        ''' Identical in shape to the plain Stream overload. Callers choose between the Aktivni,
        ''' Neaktivni and plain variants only by which service operation they want.
        ''' </summary>
        Public Function Refresh_SkladCijene_Stream_Aktivni(ByVal Datum As Date, ByVal FirmaGuid As String, ByVal Lr1035 As String, ByVal Lr1077 As String, ByVal Lr253 As String, ByVal Tip As Integer, ByVal UserName As String, ByVal clientCheckSum As String, ByVal ImeFajlaDownloadRequesta As String, ByRef ImeTabliceZaDownload As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.DownloadRequest = New LineWin.CloudRefreshStream.DownloadRequest()
            inValue.Datum = Datum
            inValue.FirmaGuid = FirmaGuid
            inValue.Lr1035 = Lr1035
            inValue.Lr1077 = Lr1077
            inValue.Lr253 = Lr253
            inValue.Tip = Tip
            inValue.UserName = UserName
            inValue.clientCheckSum = clientCheckSum
            inValue.ImeFajlaDownloadRequesta = ImeFajlaDownloadRequesta
            ' Dispatches to the Aktivni operation on the channel.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).Refresh_SkladCijene_Stream_Aktivni(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            FileByteStream = retVal.FileByteStream
            Return retVal.DuzinaDobijena
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Refresh_SkladCijene_Stream_Neaktivni(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo Implements LineWin.CloudRefreshStream.ICloudRefreshStream.Refresh_SkladCijene_Stream_Neaktivni
            Return MyBase.Channel.Refresh_SkladCijene_Stream_Neaktivni(request)
        End Function
        
        ''' <summary>
        ''' Built exactly like the Aktivni overload. Copy-paste edits between these variants must
        ''' also change the interface member that is called, or the wrong operation runs.
        ''' </summary>
        Public Function Refresh_SkladCijene_Stream_Neaktivni(ByVal Datum As Date, ByVal FirmaGuid As String, ByVal Lr1035 As String, ByVal Lr1077 As String, ByVal Lr253 As String, ByVal Tip As Integer, ByVal UserName As String, ByVal clientCheckSum As String, ByVal ImeFajlaDownloadRequesta As String, ByRef ImeTabliceZaDownload As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.DownloadRequest = New LineWin.CloudRefreshStream.DownloadRequest()
            inValue.Datum = Datum
            inValue.FirmaGuid = FirmaGuid
            inValue.Lr1035 = Lr1035
            inValue.Lr1077 = Lr1077
            inValue.Lr253 = Lr253
            inValue.Tip = Tip
            inValue.UserName = UserName
            inValue.clientCheckSum = clientCheckSum
            inValue.ImeFajlaDownloadRequesta = ImeFajlaDownloadRequesta
            ' Dispatches to the Neaktivni operation.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).Refresh_SkladCijene_Stream_Neaktivni(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            FileByteStream = retVal.FileByteStream
            Return retVal.DuzinaDobijena
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Refresh_SkladCijene_Stream_Aktivni_Jedan(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo Implements LineWin.CloudRefreshStream.ICloudRefreshStream.Refresh_SkladCijene_Stream_Aktivni_Jedan
            Return MyBase.Channel.Refresh_SkladCijene_Stream_Aktivni_Jedan(request)
        End Function
        
        ''' <summary>
        ''' Same nine inputs. This overload differs from the Aktivni one only in the operation
        ''' invoked on the channel.
        ''' </summary>
        Public Function Refresh_SkladCijene_Stream_Aktivni_Jedan(ByVal Datum As Date, ByVal FirmaGuid As String, ByVal Lr1035 As String, ByVal Lr1077 As String, ByVal Lr253 As String, ByVal Tip As Integer, ByVal UserName As String, ByVal clientCheckSum As String, ByVal ImeFajlaDownloadRequesta As String, ByRef ImeTabliceZaDownload As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.DownloadRequest = New LineWin.CloudRefreshStream.DownloadRequest()
            inValue.Datum = Datum
            inValue.FirmaGuid = FirmaGuid
            inValue.Lr1035 = Lr1035
            inValue.Lr1077 = Lr1077
            inValue.Lr253 = Lr253
            inValue.Tip = Tip
            inValue.UserName = UserName
            inValue.clientCheckSum = clientCheckSum
            inValue.ImeFajlaDownloadRequesta = ImeFajlaDownloadRequesta
            ' Dispatches to Aktivni_Jedan through the interface.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).Refresh_SkladCijene_Stream_Aktivni_Jedan(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            FileByteStream = retVal.FileByteStream
            Return retVal.DuzinaDobijena
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Refresh_SkladCijene_PripremniCjenovnik_Aktivni(ByVal request As LineWin.CloudRefreshStream.DownloadDobavCijene) As LineWin.CloudRefreshStream.RemoteFileInfo Implements LineWin.CloudRefreshStream.ICloudRefreshStream.Refresh_SkladCijene_PripremniCjenovnik_Aktivni
            Return MyBase.Channel.Refresh_SkladCijene_PripremniCjenovnik_Aktivni(request)
        End Function
        
        ''' <summary>
        ''' Same three inputs and two ByRef outputs as the other DownloadDobavCijene overloads.
        ''' </summary>
        Public Function Refresh_SkladCijene_PripremniCjenovnik_Aktivni(ByVal FirmaID As String, ByVal Dobav As String, ByVal Juzer As String, ByRef ImeTabliceZaDownload As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.DownloadDobavCijene = New LineWin.CloudRefreshStream.DownloadDobavCijene()
            inValue.FirmaID = FirmaID
            inValue.Dobav = Dobav
            inValue.Juzer = Juzer
            ' Dispatches to the Aktivni form of the PripremniCjenovnik operation.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).Refresh_SkladCijene_PripremniCjenovnik_Aktivni(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            FileByteStream = retVal.FileByteStream
            Return retVal.DuzinaDobijena
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Refresh_SkladCijene_PripremniCjenovnik_Neaktivni(ByVal request As LineWin.CloudRefreshStream.DownloadDobavCijene) As LineWin.CloudRefreshStream.RemoteFileInfo Implements LineWin.CloudRefreshStream.ICloudRefreshStream.Refresh_SkladCijene_PripremniCjenovnik_Neaktivni
            Return MyBase.Channel.Refresh_SkladCijene_PripremniCjenovnik_Neaktivni(request)
        End Function
        
        ''' <summary>
        ''' Mirrors the Aktivni overload above and differs only in the interface member it calls.
        ''' </summary>
        Public Function Refresh_SkladCijene_PripremniCjenovnik_Neaktivni(ByVal FirmaID As String, ByVal Dobav As String, ByVal Juzer As String, ByRef ImeTabliceZaDownload As String, ByRef FileByteStream As System.IO.Stream) As Long
            Dim inValue As LineWin.CloudRefreshStream.DownloadDobavCijene = New LineWin.CloudRefreshStream.DownloadDobavCijene()
            inValue.FirmaID = FirmaID
            inValue.Dobav = Dobav
            inValue.Juzer = Juzer
            ' Dispatches to the Neaktivni form. The outputs are filled from the reply as in every
            ' other overload here.
            Dim retVal As LineWin.CloudRefreshStream.RemoteFileInfo = CType(Me,LineWin.CloudRefreshStream.ICloudRefreshStream).Refresh_SkladCijene_PripremniCjenovnik_Neaktivni(inValue)
            ImeTabliceZaDownload = retVal.ImeTabliceZaDownload
            FileByteStream = retVal.FileByteStream
            Return retVal.DuzinaDobijena
        End Function
    End Class
End Namespace

Namespace CloudReports
    
    ''' <summary>
    ''' Wrapped message contract. The body members travel inside one wrapper element named
    ''' ZbirneReq, while FirmaID goes in a SOAP header. Changing a namespace, the wrapper name or an
    ''' Order value changes the wire format, which must still match what the service expects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ZbirneReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ZbirneReq
        
        ''' <summary>
        ''' Marked as a header, so FirmaID travels outside the body even though callers set it like
        ''' the other fields.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' The Order values fix the positions in the body: jezik first, then UserName, then dt.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public UserName As String
        
        ''' <summary>
        ''' The whole DataTable is serialized into the body, so its row count drives the message
        ''' size and can run into the binding's size limits.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public dt As System.Data.DataTable
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an instance before filling its
        ''' fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that sets all four fields at once. The client below does not use
        ''' it and assigns the fields one by one instead.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal jezik As String, ByVal UserName As String, ByVal dt As System.Data.DataTable)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.jezik = jezik
            Me.UserName = UserName
            Me.dt = dt
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract with the same layout idea as the request: sMessage arrives as a header and
    ''' sErr as the only body member, inside a ZbirneResp wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ZbirneResp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ZbirneResp
        
        ''' <summary>
        ''' Read back by the client as the return value of the flattened call.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Surfaced to callers only through a ByRef parameter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sErr As String
        
        ''' <summary>
        ''' Needed by the serializer to create the reply object before filling it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sMessage As String, ByVal sErr As String)
            MyBase.New
            Me.sMessage = sMessage
            Me.sErr = sErr
        End Sub
    End Class
    
    ''' <summary>
    ''' Same constructor set and channel ownership as the first client. Only the contract type
    ''' differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudReportsClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudReports.ICloudReports)
        Implements LineWin.CloudReports.ICloudReports
        
        ''' <summary>
        ''' Reads the endpoint for this contract from configuration, and throws at construction if
        ''' none is usable.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding and replaces the address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Configured binding with an address object that can also carry identity.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SlanjeMaila_ZbirneFakture(ByVal request As LineWin.CloudReports.ZbirneReq) As LineWin.CloudReports.ZbirneResp Implements LineWin.CloudReports.ICloudReports.SlanjeMaila_ZbirneFakture
            Return MyBase.Channel.SlanjeMaila_ZbirneFakture(request)
        End Function
        
        ''' <summary>
        ''' Fills a ZbirneReq field by field, then returns the header value sMessage and passes the
        ''' body value sErr out by reference. A caller that checks only the return value misses
        ''' whatever the service put in sErr.
        ''' </summary>
        Public Function SlanjeMaila_ZbirneFakture(ByVal FirmaID As String, ByVal jezik As String, ByVal UserName As String, ByVal dt As System.Data.DataTable, ByRef sErr As String) As String
            Dim inValue As LineWin.CloudReports.ZbirneReq = New LineWin.CloudReports.ZbirneReq()
            inValue.FirmaID = FirmaID
            inValue.jezik = jezik
            inValue.UserName = UserName
            inValue.dt = dt
            ' Goes through the interface to reach the message-level form. On an exception, sErr
            ' keeps the caller's value.
            Dim retVal As LineWin.CloudReports.ZbirneResp = CType(Me,LineWin.CloudReports.ICloudReports).SlanjeMaila_ZbirneFakture(inValue)
            sErr = retVal.sErr
            Return retVal.sMessage
        End Function
        
        ''' <summary>
        ''' Unlike the wrapped operation above, this and the next three send loose parameters
        ''' straight to the channel with no message class. The ByRef sMessage is written back from
        ''' the reply by the channel proxy. The Short document-type argument and the args array are
        ''' forwarded without any check.
        ''' </summary>
        Public Function OpenReportCloud_PDFByte(ByVal FirmaID As String, ByVal DXReportName As String, ByVal args() As Object, ByVal Jezik As String, ByVal MyDocType_0PDF_1XLS_2DOC As Short, ByRef sMessage As String) As Byte() Implements LineWin.CloudReports.ICloudReports.OpenReportCloud_PDFByte
            Return MyBase.Channel.OpenReportCloud_PDFByte(FirmaID, DXReportName, args, Jezik, MyDocType_0PDF_1XLS_2DOC, sMessage)
        End Function
        
        ''' <summary>
        ''' The recipient, subject, body and xCC strings go through as given, and no address
        ''' validation is done in this method. The result and sMessage come only from the service
        ''' reply.
        ''' </summary>
        Public Function OpenReportCloud_SendMail(ByVal FirmaID As String, ByVal DXReportName As String, ByVal PDFName As String, ByVal args() As Object, ByVal Jezik As String, ByVal MyDocType_0PDF_1XLS_2DOC As Short, ByVal xEmail As String, ByVal xSubject As String, ByVal xBody As String, ByVal xCC As String, ByRef sMessage As String) As String Implements LineWin.CloudReports.ICloudReports.OpenReportCloud_SendMail
            Return MyBase.Channel.OpenReportCloud_SendMail(FirmaID, DXReportName, PDFName, args, Jezik, MyDocType_0PDF_1XLS_2DOC, xEmail, xSubject, xBody, xCC, sMessage)
        End Function
        
        ''' <summary>
        ''' Same report arguments as the mail operation above, minus the mail fields, so the
        ''' recipients are not supplied by this call.
        ''' </summary>
        Public Function OpenReportCloud_SendMail_Pojedinacno(ByVal FirmaID As String, ByVal DXReportName As String, ByVal PDFName As String, ByVal args() As Object, ByVal Jezik As String, ByVal MyDocType_0PDF_1XLS_2DOC As Short, ByRef sMessage As String) As String Implements LineWin.CloudReports.ICloudReports.OpenReportCloud_SendMail_Pojedinacno
            Return MyBase.Channel.OpenReportCloud_SendMail_Pojedinacno(FirmaID, DXReportName, PDFName, args, Jezik, MyDocType_0PDF_1XLS_2DOC, sMessage)
        End Function
        
        ''' <summary>
        ''' The only one of these four with no ByRef output. Success or failure can only be read
        ''' from the returned string or from an exception.
        ''' </summary>
        Public Function Slanje_Emaila_Dokument(ByVal FirmaID As String, ByVal DocName As String, ByVal DDC As String, ByVal eMail As String, ByVal Subject As String, ByVal Body As String, ByVal CCLista As String) As String Implements LineWin.CloudReports.ICloudReports.Slanje_Emaila_Dokument
            Return MyBase.Channel.Slanje_Emaila_Dokument(FirmaID, DocName, DDC, eMail, Subject, Body, CCLista)
        End Function
    End Class
End Namespace
