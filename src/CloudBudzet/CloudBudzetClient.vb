' Client-side proxy for the ICloudBudzet service contract, in which each operation appears twice:
' once taking and returning message objects (a Request or Response wrapping a Body), and once
' taking plain arguments. The plain overload builds a Request, fills its Body field by field,
' calls the message overload through the ICloudBudzet interface, and unpacks the Response Body.
' Only the message overload touches the ClientBase Channel. All calls on one instance share that
' channel and the endpoint fixed at construction. Operations with a ByRef sMessage send the
' caller's value out and overwrite it with the text returned in the response.
Option Strict On
Option Explicit On


Namespace CloudBudzet
    
    ''' <summary>
    ''' Inherits ClientBase so that endpoint resolution, channel creation and Close or Abort come
    ''' from the WCF base class. Implements ICloudBudzet so the plain overloads can route through
    ''' the interface. DebuggerStepThrough makes the debugger step over these thin forwarding
    ''' members rather than into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudBudzetClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudBudzet.ICloudBudzet)
        Implements LineWin.CloudBudzet.ICloudBudzet
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the single endpoint for ICloudBudzet in the
        ''' application's configuration. Construction fails if the configuration has none or has
        ''' more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name of an endpoint element in the
        ''' configuration. This lets one application choose among several configured ICloudBudzet
        ''' endpoints.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration endpoint but sends to
        ''' remoteAddress instead of the configured address. The string must be a valid absolute
        ''' URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller supplies a ready EndpointAddress, which can
        ''' also carry identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely, so binding and address must be complete and consistent
        ''' with each other, or the first call will fail.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level form of the operation. It hands the whole request to the channel unchanged
        ''' and returns the service's response object. EditorBrowsable Advanced hides it from
        ''' default IntelliSense lists so callers are steered to the plain overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_PopulateGrid(ByVal request As LineWin.CloudBudzet.Budzet_PopulateGridRequest) As LineWin.CloudBudzet.Budzet_PopulateGridResponse Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_PopulateGrid
            Return MyBase.Channel.Budzet_PopulateGrid(request)
        End Function
        
        ''' <summary>
        ''' Plain overload, whose only inputs are FirmaID and Godina. It wraps them in a
        ''' Budzet_PopulateGridRequest, sends it, and returns the DataSet from the response body.
        ''' Nothing is validated on the client, so an empty FirmaID or any Godina value goes to the
        ''' service as is.
        ''' </summary>
        Public Function Budzet_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Integer) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_PopulateGridRequest = New LineWin.CloudBudzet.Budzet_PopulateGridRequest
            ' The Body must exist before any of its fields are assigned. A freshly constructed
            ' Request is not relied on to provide one.
            inValue.Body = New LineWin.CloudBudzet.Budzet_PopulateGridRequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.Godina = Godina
            ' Casting Me to ICloudBudzet makes the call bind to the interface member, which is the
            ' message overload above. The channel is therefore reached from a single place for
            ' each operation.
            Dim retVal As LineWin.CloudBudzet.Budzet_PopulateGridResponse = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_PopulateGrid(inValue)
            ' Returns whatever DataSet the service put in the response body. This method does not
            ' check it for emptiness.
            Return retVal.Body.Budzet_PopulateGridResult
        End Function
        
        ''' <summary>
        ''' Message-level delete. The response's Body carries the string the plain overload returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Brisi(ByVal request As LineWin.CloudBudzet.Budzet_BrisiRequest) As LineWin.CloudBudzet.Budzet_BrisiResponse Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Brisi
            Return MyBase.Channel.Budzet_Brisi(request)
        End Function
        
        ''' <summary>
        ''' Plain delete by FirmaID and integer ID. It returns the string result from the response
        ''' unchanged. This client gives no meaning to that string, so callers must interpret it
        ''' themselves.
        ''' </summary>
        Public Function Budzet_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
            Dim inValue As LineWin.CloudBudzet.Budzet_BrisiRequest = New LineWin.CloudBudzet.Budzet_BrisiRequest
            inValue.Body = New LineWin.CloudBudzet.Budzet_BrisiRequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.ID = ID
            ' The round trip happens here. If the channel throws, the exception propagates and no
            ' result string is returned.
            Dim retVal As LineWin.CloudBudzet.Budzet_BrisiResponse = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Brisi(inValue)
            Return retVal.Body.Budzet_BrisiResult
        End Function
        
        ''' <summary>
        ''' Message-level save. The request body carries every field of the plain overload below,
        ''' including sMessage in both directions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Snimi(ByVal request As LineWin.CloudBudzet.Budzet_SnimiRequest) As LineWin.CloudBudzet.Budzet_SnimiResponse Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Snimi
            Return MyBase.Channel.Budzet_Snimi(request)
        End Function
        
        ''' <summary>
        ''' Takes 31 parameters: six identifying fields, then 24 Decimal values in B/R pairs
        ''' numbered 01 to 12, then ByRef sMessage. All 24 amounts share one type, so passing them
        ''' in the wrong order (for example swapping B07 and R07, or shifting one place) still
        ''' compiles and is sent silently. Callers must match positions exactly.
        ''' </summary>
        Public Function Budzet_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal Godina As Integer, ByVal Konto As String, ByVal ObrJed As String, ByVal B01 As Decimal, ByVal R01 As Decimal, ByVal B02 As Decimal, ByVal R02 As Decimal, ByVal B03 As Decimal, ByVal R03 As Decimal, ByVal B04 As Decimal, ByVal R04 As Decimal, ByVal B05 As Decimal, ByVal R05 As Decimal, ByVal B06 As Decimal, ByVal R06 As Decimal, ByVal B07 As Decimal, ByVal R07 As Decimal, ByVal B08 As Decimal, ByVal R08 As Decimal, ByVal B09 As Decimal, ByVal R09 As Decimal, ByVal B10 As Decimal, ByVal R10 As Decimal, ByVal B11 As Decimal, ByVal R11 As Decimal, ByVal B12 As Decimal, ByVal R12 As Decimal, ByRef sMessage As String) As Integer
            Dim inValue As LineWin.CloudBudzet.Budzet_SnimiRequest = New LineWin.CloudBudzet.Budzet_SnimiRequest
            inValue.Body = New LineWin.CloudBudzet.Budzet_SnimiRequestBody
            inValue.Body.FirmaID = FirmaID
            ' isNew and ID are sent together and unchanged. This client does not enforce any
            ' relation between them, such as ID being zero for a new row.
            inValue.Body.isNew = isNew
            inValue.Body.ID = ID
            inValue.Body.Godina = Godina
            inValue.Body.Konto = Konto
            inValue.Body.ObrJed = ObrJed
            ' Each pair is copied into the Body field of the same name: B01 and R01 first, through
            ' B12 and R12. Adding or removing a pair means changing the parameter list, these
            ' assignments and the request body type together.
            inValue.Body.B01 = B01
            inValue.Body.R01 = R01
            inValue.Body.B02 = B02
            inValue.Body.R02 = R02
            inValue.Body.B03 = B03
            inValue.Body.R03 = R03
            inValue.Body.B04 = B04
            inValue.Body.R04 = R04
            inValue.Body.B05 = B05
            inValue.Body.R05 = R05
            inValue.Body.B06 = B06
            inValue.Body.R06 = R06
            inValue.Body.B07 = B07
            inValue.Body.R07 = R07
            inValue.Body.B08 = B08
            inValue.Body.R08 = R08
            inValue.Body.B09 = B09
            inValue.Body.R09 = R09
            inValue.Body.B10 = B10
            inValue.Body.R10 = R10
            inValue.Body.B11 = B11
            inValue.Body.R11 = R11
            inValue.Body.B12 = B12
            inValue.Body.R12 = R12
            ' The caller's current sMessage travels to the service in the request, so whatever
            ' text it held before the call is sent as well.
            inValue.Body.sMessage = sMessage
            ' Single network call for the save. Everything above only prepares the request body in
            ' memory.
            Dim retVal As LineWin.CloudBudzet.Budzet_SnimiResponse = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Snimi(inValue)
            ' sMessage is replaced only after a successful round trip. If the call throws, this
            ' line never runs and the caller's sMessage keeps its previous value.
            sMessage = retVal.Body.sMessage
            ' The Integer result is returned exactly as the service set it. Its meaning is defined
            ' by the service, not by this client.
            Return retVal.Body.Budzet_SnimiResult
        End Function
        
        ''' <summary>
        ''' First of the report operations. Each report has its own Request and Response message
        ''' types but the same shape: FirmaID, a date range and sMessage in; a DataSet and sMessage
        ''' out.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_Obrazac1(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac1Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac1Response Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_Obrazac1
            Return MyBase.Channel.Budzet_Report_Obrazac1(request)
        End Function
        
        ''' <summary>
        ''' Plain report call. OdDatuma and DoDatuma are copied without checking their order, so a
        ''' range whose end precedes its start still reaches the service. The returned DataSet and
        ''' sMessage come straight from the response body.
        ''' </summary>
        Public Function Budzet_Report_Obrazac1(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_Obrazac1Request = New LineWin.CloudBudzet.Budzet_Report_Obrazac1Request
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_Obrazac1RequestBody
            inValue.Body.FirmaID = FirmaID
            ' Both Date values are sent with whatever time-of-day part the caller's values carry.
            ' No truncation to whole days happens here.
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            ' sMessage goes out before the call and comes back afterwards, following the same rule
            ' as Budzet_Snimi.
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_Obrazac1Response = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_Obrazac1(inValue)
            ' Read back before the result is returned, so the caller's variable is already updated
            ' when the DataSet is handed over.
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_Obrazac1Result
        End Function
        
        ''' <summary>
        ''' Message-level form using the Budzet_Report_Obrazac2 request and response types. Their
        ''' shape matches Obrazac1, but the two contracts are separate types and change
        ''' independently.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_Obrazac2(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac2Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac2Response Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_Obrazac2
            Return MyBase.Channel.Budzet_Report_Obrazac2(request)
        End Function
        
        ''' <summary>
        ''' Same flow as Budzet_Report_Obrazac1: copy FirmaID, the dates and sMessage into the body,
        ''' call through the interface, then copy sMessage back and return the DataSet.
        ''' </summary>
        Public Function Budzet_Report_Obrazac2(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_Obrazac2Request = New LineWin.CloudBudzet.Budzet_Report_Obrazac2Request
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_Obrazac2RequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_Obrazac2Response = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_Obrazac2(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_Obrazac2Result
        End Function
        
        ''' <summary>
        ''' Message-level form for Obrazac3. It forwards the request to the shared channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_Obrazac3(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac3Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac3Response Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_Obrazac3
            Return MyBase.Channel.Budzet_Report_Obrazac3(request)
        End Function
        
        ''' <summary>
        ''' Plain Obrazac3 call following the Obrazac1 pattern. If the call throws, sMessage is left
        ''' untouched, just as in the other reports.
        ''' </summary>
        Public Function Budzet_Report_Obrazac3(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_Obrazac3Request = New LineWin.CloudBudzet.Budzet_Report_Obrazac3Request
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_Obrazac3RequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_Obrazac3Response = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_Obrazac3(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_Obrazac3Result
        End Function
        
        ''' <summary>
        ''' Message-level form for Obrazac4, reaching the same channel as every other operation on
        ''' this instance.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_Obrazac4(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac4Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac4Response Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_Obrazac4
            Return MyBase.Channel.Budzet_Report_Obrazac4(request)
        End Function
        
        ''' <summary>
        ''' Plain Obrazac4 call. The date range and FirmaID are passed through unvalidated and the
        ''' response DataSet is returned as received.
        ''' </summary>
        Public Function Budzet_Report_Obrazac4(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_Obrazac4Request = New LineWin.CloudBudzet.Budzet_Report_Obrazac4Request
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_Obrazac4RequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_Obrazac4Response = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_Obrazac4(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_Obrazac4Result
        End Function
        
        ''' <summary>
        ''' Message-level form for Obrazac8. Its position in the class has no effect on dispatch,
        ''' because calls bind by name and message type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_Obrazac8(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac8Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac8Response Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_Obrazac8
            Return MyBase.Channel.Budzet_Report_Obrazac8(request)
        End Function
        
        ''' <summary>
        ''' Plain Obrazac8 call following the shared report pattern, with sMessage sent out and read
        ''' back.
        ''' </summary>
        Public Function Budzet_Report_Obrazac8(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_Obrazac8Request = New LineWin.CloudBudzet.Budzet_Report_Obrazac8Request
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_Obrazac8RequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_Obrazac8Response = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_Obrazac8(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_Obrazac8Result
        End Function
        
        ''' <summary>
        ''' Message-level form for Obrazac7, forwarding to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_Obrazac7(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac7Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac7Response Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_Obrazac7
            Return MyBase.Channel.Budzet_Report_Obrazac7(request)
        End Function
        
        ''' <summary>
        ''' Plain Obrazac7 call. It fills a Budzet_Report_Obrazac7RequestBody and returns
        ''' Budzet_Report_Obrazac7Result from the response body.
        ''' </summary>
        Public Function Budzet_Report_Obrazac7(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_Obrazac7Request = New LineWin.CloudBudzet.Budzet_Report_Obrazac7Request
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_Obrazac7RequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_Obrazac7Response = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_Obrazac7(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_Obrazac7Result
        End Function
        
        ''' <summary>
        ''' Message-level form for ObrazacBS, with the same request and response shape as the
        ''' numbered reports.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_ObrazacBS(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacBSRequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacBSResponse Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_ObrazacBS
            Return MyBase.Channel.Budzet_Report_ObrazacBS(request)
        End Function
        
        ''' <summary>
        ''' Plain ObrazacBS call. Like the other reports, it makes one round trip and leaves
        ''' sMessage unchanged if that trip throws.
        ''' </summary>
        Public Function Budzet_Report_ObrazacBS(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_ObrazacBSRequest = New LineWin.CloudBudzet.Budzet_Report_ObrazacBSRequest
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_ObrazacBSRequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_ObrazacBSResponse = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_ObrazacBS(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_ObrazacBSResult
        End Function
        
        ''' <summary>
        ''' Message-level form for ObrazacPR, forwarding to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_ObrazacPR(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacPRRequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacPRResponse Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_ObrazacPR
            Return MyBase.Channel.Budzet_Report_ObrazacPR(request)
        End Function
        
        ''' <summary>
        ''' Plain ObrazacPR call following the shared report pattern. No client-side check is made
        ''' on FirmaID or on the order of the dates.
        ''' </summary>
        Public Function Budzet_Report_ObrazacPR(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_ObrazacPRRequest = New LineWin.CloudBudzet.Budzet_Report_ObrazacPRRequest
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_ObrazacPRRequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_ObrazacPRResponse = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_ObrazacPR(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_ObrazacPRResult
        End Function
        
        ''' <summary>
        ''' Message-level form for ObrazacNT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_ObrazacNT(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacNTRequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacNTResponse Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_ObrazacNT
            Return MyBase.Channel.Budzet_Report_ObrazacNT(request)
        End Function
        
        ''' <summary>
        ''' Plain ObrazacNT call. It builds the request body, calls through ICloudBudzet, copies
        ''' sMessage back, and returns the DataSet.
        ''' </summary>
        Public Function Budzet_Report_ObrazacNT(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_ObrazacNTRequest = New LineWin.CloudBudzet.Budzet_Report_ObrazacNTRequest
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_ObrazacNTRequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_ObrazacNTResponse = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_ObrazacNT(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_ObrazacNTResult
        End Function
        
        ''' <summary>
        ''' Message-level form for ObrazacKIF.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_ObrazacKIF(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacKIFRequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacKIFResponse Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_ObrazacKIF
            Return MyBase.Channel.Budzet_Report_ObrazacKIF(request)
        End Function
        
        ''' <summary>
        ''' Plain ObrazacKIF call using the same four inputs as every other report in this class.
        ''' </summary>
        Public Function Budzet_Report_ObrazacKIF(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_ObrazacKIFRequest = New LineWin.CloudBudzet.Budzet_Report_ObrazacKIFRequest
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_ObrazacKIFRequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_ObrazacKIFResponse = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_ObrazacKIF(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_ObrazacKIFResult
        End Function
        
        ''' <summary>
        ''' Message-level form for ObrazacGIB.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_ObrazacGIB(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacGIBRequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacGIBResponse Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_ObrazacGIB
            Return MyBase.Channel.Budzet_Report_ObrazacGIB(request)
        End Function
        
        ''' <summary>
        ''' Plain ObrazacGIB call. The returned DataSet is whatever the response body holds and is
        ''' not inspected here.
        ''' </summary>
        Public Function Budzet_Report_ObrazacGIB(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_ObrazacGIBRequest = New LineWin.CloudBudzet.Budzet_Report_ObrazacGIBRequest
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_ObrazacGIBRequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_ObrazacGIBResponse = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_ObrazacGIB(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_ObrazacGIBResult
        End Function
        
        ''' <summary>
        ''' Message-level form for ObrazacA.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_ObrazacA(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacARequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacAResponse Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_ObrazacA
            Return MyBase.Channel.Budzet_Report_ObrazacA(request)
        End Function
        
        ''' <summary>
        ''' Plain ObrazacA call following the shared report pattern.
        ''' </summary>
        Public Function Budzet_Report_ObrazacA(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_ObrazacARequest = New LineWin.CloudBudzet.Budzet_Report_ObrazacARequest
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_ObrazacARequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_ObrazacAResponse = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_ObrazacA(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_ObrazacAResult
        End Function
        
        ''' <summary>
        ''' Message-level form for Obrazac13.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_Obrazac13(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac13Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac13Response Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_Obrazac13
            Return MyBase.Channel.Budzet_Report_Obrazac13(request)
        End Function
        
        ''' <summary>
        ''' Plain Obrazac13 call. sMessage makes the same round trip as in Obrazac1.
        ''' </summary>
        Public Function Budzet_Report_Obrazac13(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_Obrazac13Request = New LineWin.CloudBudzet.Budzet_Report_Obrazac13Request
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_Obrazac13RequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_Obrazac13Response = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_Obrazac13(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_Obrazac13Result
        End Function
        
        ''' <summary>
        ''' Message-level form for Obrazac14.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_Obrazac14(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac14Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac14Response Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_Obrazac14
            Return MyBase.Channel.Budzet_Report_Obrazac14(request)
        End Function
        
        ''' <summary>
        ''' Plain Obrazac14 call following the shared report pattern.
        ''' </summary>
        Public Function Budzet_Report_Obrazac14(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_Obrazac14Request = New LineWin.CloudBudzet.Budzet_Report_Obrazac14Request
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_Obrazac14RequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_Obrazac14Response = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_Obrazac14(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_Obrazac14Result
        End Function
        
        ''' <summary>
        ''' Message-level form for Obrazac15.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_Obrazac15(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac15Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac15Response Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_Obrazac15
            Return MyBase.Channel.Budzet_Report_Obrazac15(request)
        End Function
        
        ''' <summary>
        ''' Plain Obrazac15 call following the shared report pattern.
        ''' </summary>
        Public Function Budzet_Report_Obrazac15(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_Obrazac15Request = New LineWin.CloudBudzet.Budzet_Report_Obrazac15Request
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_Obrazac15RequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_Obrazac15Response = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_Obrazac15(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_Obrazac15Result
        End Function
        
        ''' <summary>
        ''' Message-level form for Obrazac16, the last report operation on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Budzet_Report_Obrazac16(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac16Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac16Response Implements LineWin.CloudBudzet.ICloudBudzet.Budzet_Report_Obrazac16
            Return MyBase.Channel.Budzet_Report_Obrazac16(request)
        End Function
        
        ''' <summary>
        ''' Plain Obrazac16 call. Like the others, it sends FirmaID, the date range and sMessage,
        ''' then returns the response DataSet after copying sMessage back.
        ''' </summary>
        Public Function Budzet_Report_Obrazac16(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudBudzet.Budzet_Report_Obrazac16Request = New LineWin.CloudBudzet.Budzet_Report_Obrazac16Request
            inValue.Body = New LineWin.CloudBudzet.Budzet_Report_Obrazac16RequestBody
            inValue.Body.FirmaID = FirmaID
            inValue.Body.OdDatuma = OdDatuma
            inValue.Body.DoDatuma = DoDatuma
            inValue.Body.sMessage = sMessage
            Dim retVal As LineWin.CloudBudzet.Budzet_Report_Obrazac16Response = CType(Me,LineWin.CloudBudzet.ICloudBudzet).Budzet_Report_Obrazac16(inValue)
            sMessage = retVal.Body.sMessage
            Return retVal.Body.Budzet_Report_Obrazac16Result
        End Function
    End Class
End Namespace
