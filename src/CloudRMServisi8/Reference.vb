' Defines the client side of two SOAP services: message classes that fix which fields travel as
' SOAP headers and which travel as ordered elements of a wrapped body, and a ClientBase-derived
' proxy for the ICloudRMServisi8 contract. Each proxy method forwards to MyBase.Channel. A call
' therefore goes from the caller to the proxy, then into a channel that serializes the arguments,
' sends them to the endpoint and deserializes the reply. The Fact and DimArtikli operations each
' have two entry points: one takes and returns whole message objects, and a flattened overload
' fills a request, calls back through the interface and unpacks the reply. The proxy keeps the
' channel state it inherits from ClientBase, so the caller owns its Open, Close and Abort
' lifetime. Qualified names begin with LineWin because the project root namespace is put in front
' of the namespaces declared here.
Namespace CloudRMServisi8
    
    ''' <summary>
    ''' Request message shared by FactProdaja_UF_Welvilio and FactGK_UF_Welvilio. Because IsWrapped
    ''' is true, the body members are serialized inside one FactReq element in the tempuri
    ''' namespace, while FirmaID travels separately as a SOAP header. The wrapper name, the
    ''' namespaces and where each member is placed must match the service's contract for the message
    ''' to be read as intended.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="FactReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class FactReq
        
        ''' <summary>
        ''' Sent as a header, outside the FactReq body element, so it takes no part in the body
        ''' ordering below.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Order fixes the position of body members: NaDan is written first and Prodaja_Povrat
        ''' second. Changing these values changes the element sequence on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public NaDan As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Prodaja_Povrat As Short
        
        ''' <summary>
        ''' Leaves every field at its default: Nothing for FirmaID, zero for Prodaja_Povrat and the
        ''' minimum Date for NaDan. The flattened client overloads use this constructor and then
        ''' assign each field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets all three fields at once. Me. is needed because the parameters shadow the fields of
        ''' the same names.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal NaDan As Date, ByVal Prodaja_Povrat As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.NaDan = NaDan
            Me.Prodaja_Povrat = Prodaja_Povrat
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for both Fact operations. The payload bytes ride in a header, while IsZip and Odgovor
    ''' are body elements 0 and 1 of the FactResp wrapper. The flattened overloads copy all three
    ''' out to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="FactResp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class FactResp
        
        ''' <summary>
        ''' DataType base64Binary tells the XML serializer to write the array as base64 text. IsZip
        ''' is returned beside it but is never applied to these bytes anywhere in the client.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/"),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Bajtovi() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public IsZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Odgovor As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all three fields. Bajtovi stores the array reference passed in, so later changes
        ''' to that array show through this object.
        ''' </summary>
        Public Sub New(ByVal Bajtovi() As Byte, ByVal IsZip As Boolean, ByVal Odgovor As String)
            MyBase.New
            Me.Bajtovi = Bajtovi
            Me.IsZip = IsZip
            Me.Odgovor = Odgovor
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed proxy for ICloudRMServisi8. ClientBase creates the channel when it is first needed,
    ''' and an unopened client opens on its first call. Faults and communication errors from the
    ''' service surface as exceptions from the forwarding call. Once the channel has faulted, the
    ''' instance cannot be used again; it must be aborted and replaced.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRMServisi8Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi8.ICloudRMServisi8)
        Implements LineWin.CloudRMServisi8.ICloudRMServisi8
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration. ClientBase
        ''' throws if the configuration has none, or more than one, for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName picks a named endpoint element, which is required once more
        ''' than one endpoint for the contract is configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the same named endpoint, but remoteAddress replaces the configured address, so one
        ''' binding configuration can serve several servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Skips configuration entirely: the binding and the address both come from code, so no
        ''' config entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message form of the operation: the whole FactReq goes to the channel and the whole
        ''' FactResp comes back. It is marked Advanced so that editors steer callers toward the
        ''' flattened overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FactProdaja_UF_Welvilio(ByVal request As LineWin.CloudRMServisi8.FactReq) As LineWin.CloudRMServisi8.FactResp Implements LineWin.CloudRMServisi8.ICloudRMServisi8.FactProdaja_UF_Welvilio
            Return MyBase.Channel.FactProdaja_UF_Welvilio(request)
        End Function
        
        ''' <summary>
        ''' Builds a FactReq from the arguments, routes it through the interface to the message form
        ''' above, and splits the reply. For example, with FirmaID "A", NaDan d and Prodaja_Povrat
        ''' 1, "A" goes out as a header and d and 1 as body elements; Bajtovi is then returned and
        ''' IsZip and Odgovor are written to the caller's variables. OutAttribute only marks the
        ''' ByRef parameters as output-only, and any values passed in are overwritten.
        ''' </summary>
        Public Function FactProdaja_UF_Welvilio(ByVal FirmaID As String, ByVal NaDan As Date, ByVal Prodaja_Povrat As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi8.FactReq = New LineWin.CloudRMServisi8.FactReq()
            inValue.FirmaID = FirmaID
            inValue.NaDan = NaDan
            inValue.Prodaja_Povrat = Prodaja_Povrat
            ' Calling through the interface instead of MyBase.Channel keeps a single path, so this
            ' overload behaves exactly like the Implements member. If the reply were Nothing, the
            ' next three lines would throw NullReferenceException.
            Dim retVal As LineWin.CloudRMServisi8.FactResp = CType(Me,LineWin.CloudRMServisi8.ICloudRMServisi8).FactProdaja_UF_Welvilio(inValue)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            ' Returned exactly as received, with no processing, whatever IsZip holds.
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' The DataSet is handed back exactly as the channel deserialized it. brojDana is passed
        ''' through unchecked, so the service decides what zero or negative values mean.
        ''' </summary>
        Public Function KontrolaRekorda_UF_Welvilio(ByVal FirmaID As String, ByVal brojDana As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi8.ICloudRMServisi8.KontrolaRekorda_UF_Welvilio
            Return MyBase.Channel.KontrolaRekorda_UF_Welvilio(FirmaID, brojDana)
        End Function
        
        ''' <summary>
        ''' A query keyed only by FirmaID, following the same pass-through pattern as the other
        ''' DataSet methods.
        ''' </summary>
        Public Function StanjaPoRokovima_UF_Welvilio(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi8.ICloudRMServisi8.StanjaPoRokovima_UF_Welvilio
            Return MyBase.Channel.StanjaPoRokovima_UF_Welvilio(FirmaID)
        End Function
        
        ''' <summary>
        ''' The class-level name differs from the operation it implements, so the overload taking
        ''' only FirmaID can use the plain name. Code calling through the interface still uses
        ''' DimArtikli_UF_Welvilio.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloudRMServisi8_ICloudRMServisi8_DimArtikli_UF_Welvilio(ByVal request As LineWin.CloudRMServisi8.DimArtikli_UF_WelvilioRequest) As LineWin.CloudRMServisi8.DimArtikli_UF_WelvilioResponse Implements LineWin.CloudRMServisi8.ICloudRMServisi8.DimArtikli_UF_Welvilio
            Return MyBase.Channel.DimArtikli_UF_Welvilio(request)
        End Function
        
        ''' <summary>
        ''' Unlike the Fact overloads, this one has no output parameters. The response's single
        ''' result is returned unchanged as a byte array.
        ''' </summary>
        Public Function DimArtikli_UF_Welvilio(ByVal FirmaID As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi8.DimArtikli_UF_WelvilioRequest = New LineWin.CloudRMServisi8.DimArtikli_UF_WelvilioRequest()
            inValue.FirmaID = FirmaID
            ' Casting to the interface dispatches to the member whose Implements clause names
            ' DimArtikli_UF_Welvilio, whatever that member is called. So this reaches the
            ' differently named method above, not this overload.
            Dim retVal As LineWin.CloudRMServisi8.DimArtikli_UF_WelvilioResponse = CType(Me,LineWin.CloudRMServisi8.ICloudRMServisi8).DimArtikli_UF_Welvilio(inValue)
            Return retVal.DimArtikli_UF_WelvilioResult
        End Function
        
        ''' <summary>
        ''' Uses the same request and reply messages as FactProdaja_UF_Welvilio, so one FactReq can
        ''' be sent to either operation. Only the operation invoked on the channel differs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FactGK_UF_Welvilio(ByVal request As LineWin.CloudRMServisi8.FactReq) As LineWin.CloudRMServisi8.FactResp Implements LineWin.CloudRMServisi8.ICloudRMServisi8.FactGK_UF_Welvilio
            Return MyBase.Channel.FactGK_UF_Welvilio(request)
        End Function
        
        ''' <summary>
        ''' This works the same way as the FactProdaja_UF_Welvilio overload. The returned bytes are
        ''' passed back unchanged, and IsZip and Odgovor are copied out of the response.
        ''' </summary>
        Public Function FactGK_UF_Welvilio(ByVal FirmaID As String, ByVal NaDan As Date, ByVal Prodaja_Povrat As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi8.FactReq = New LineWin.CloudRMServisi8.FactReq()
            inValue.FirmaID = FirmaID
            inValue.NaDan = NaDan
            inValue.Prodaja_Povrat = Prodaja_Povrat
            ' Reaches the FactGK_UF_Welvilio Implements member above, not this overload, because
            ' the interface method takes a FactReq.
            Dim retVal As LineWin.CloudRMServisi8.FactResp = CType(Me,LineWin.CloudRMServisi8.ICloudRMServisi8).FactGK_UF_Welvilio(inValue)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as KontrolaRekorda_UF_Welvilio but invokes the separate GK
        ''' operation. The two compile interchangeably, so swapping them by mistake goes unnoticed.
        ''' </summary>
        Public Function KontrolaRekordaGK_UF_Welvilio(ByVal FirmaID As String, ByVal brojDana As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi8.ICloudRMServisi8.KontrolaRekordaGK_UF_Welvilio
            Return MyBase.Channel.KontrolaRekordaGK_UF_Welvilio(FirmaID, brojDana)
        End Function
        
        ''' <summary>
        ''' Products_FZO, Supplier_FZO and Customer_FZO share one shape: FirmaID goes in, a DataSet
        ''' comes out, and nothing is done locally.
        ''' </summary>
        Public Function Products_FZO(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi8.ICloudRMServisi8.Products_FZO
            Return MyBase.Channel.Products_FZO(FirmaID)
        End Function
        
        Public Function Supplier_FZO(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi8.ICloudRMServisi8.Supplier_FZO
            Return MyBase.Channel.Supplier_FZO(FirmaID)
        End Function
        
        Public Function Customer_FZO(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi8.ICloudRMServisi8.Customer_FZO
            Return MyBase.Channel.Customer_FZO(FirmaID)
        End Function
        
        ''' <summary>
        ''' datumOd and datumDo are sent unvalidated. Nothing here checks that datumOd comes before
        ''' datumDo, so an inverted range reaches the service as it is.
        ''' </summary>
        Public Function ContractFile_FZO(ByVal FirmaID As String, ByVal datumOd As Date, ByVal datumDo As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi8.ICloudRMServisi8.ContractFile_FZO
            Return MyBase.Channel.ContractFile_FZO(FirmaID, datumOd, datumDo)
        End Function
        
        ''' <summary>
        ''' Follows the same date-range pattern as ContractFile_FZO, against a different operation.
        ''' </summary>
        Public Function PurchaseFile_FZO(ByVal FirmaID As String, ByVal datumOd As Date, ByVal datumDo As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi8.ICloudRMServisi8.PurchaseFile_FZO
            Return MyBase.Channel.PurchaseFile_FZO(FirmaID, datumOd, datumDo)
        End Function
        
        ''' <summary>
        ''' Another DataSet query keyed by FirmaID and forwarded unchanged.
        ''' </summary>
        Public Function ListaAMIUredjaja(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi8.ICloudRMServisi8.ListaAMIUredjaja
            Return MyBase.Channel.ListaAMIUredjaja(FirmaID)
        End Function
        
        ''' <summary>
        ''' The Boolean is whatever the service reports. A transport failure raises an exception
        ''' instead of returning False.
        ''' </summary>
        Public Function BrisiAMIUredjaj(ByVal FirmaID As String, ByVal uredjajID As String) As Boolean Implements LineWin.CloudRMServisi8.ICloudRMServisi8.BrisiAMIUredjaj
            Return MyBase.Channel.BrisiAMIUredjaj(FirmaID, uredjajID)
        End Function
        
        ''' <summary>
        ''' All four strings are forwarded as given; the proxy has no check for Nothing or empty
        ''' values.
        ''' </summary>
        Public Function SnimiAMIUredjaj(ByVal FirmaID As String, ByVal uredjajID As String, ByVal Naziv As String, ByVal Korisnik As String) As Boolean Implements LineWin.CloudRMServisi8.ICloudRMServisi8.SnimiAMIUredjaj
            Return MyBase.Channel.SnimiAMIUredjaj(FirmaID, uredjajID, Naziv, Korisnik)
        End Function
        
        Public Function ListaSvihRuta(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi8.ICloudRMServisi8.ListaSvihRuta
            Return MyBase.Channel.ListaSvihRuta(FirmaID)
        End Function
        
        ''' <summary>
        ''' sMsg is ByRef both here and in the contract member it implements. Its current value
        ''' therefore goes out in the request, and the reply's value is written back into the
        ''' caller's variable when the call returns. DS travels as a serialized DataSet, so a large
        ''' DataSet enlarges the request and can hit the binding's message size limits.
        ''' </summary>
        Public Function Ruta_Snimi(ByVal FirmaID As String, ByRef sMsg As String, ByVal RutaID As Integer, ByVal Dan As Short, ByVal Sedmica As Short, ByVal KomercijalistaID As String, ByVal DS As System.Data.DataSet, ByVal iTip As Byte) As Integer Implements LineWin.CloudRMServisi8.ICloudRMServisi8.Ruta_Snimi
            Return MyBase.Channel.Ruta_Snimi(FirmaID, sMsg, RutaID, Dan, Sedmica, KomercijalistaID, DS, iTip)
        End Function
        
        ''' <summary>
        ''' Returns a String, unlike the Boolean from BrisiAMIUredjaj, and the proxy passes it back
        ''' without inspecting it.
        ''' </summary>
        Public Function Ruta_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudRMServisi8.ICloudRMServisi8.Ruta_Brisi
            Return MyBase.Channel.Ruta_Brisi(FirmaID, ID)
        End Function
    End Class
End Namespace

Namespace CloudRMServisi
    
    ''' <summary>
    ''' FirmaID goes in a header, and Sifra, Juzer, OdDat and DoDat are body elements 0 to 3 of the
    ''' ArtikalInfoCjenikReq wrapper. Juzer is a Guid here, while RobnoPopulateRequest declares a
    ''' String of the same name, so values cannot move between the two without conversion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ArtikalInfoCjenikReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ArtikalInfoCjenikReq
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Sifra As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Juzer As System.Guid
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public OdDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public DoDat As Date
        
        ''' <summary>
        ''' Leaves OdDat and DoDat at the minimum Date value and the strings at Nothing. Dates that
        ''' are not assigned go out as that minimum value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Sifra As String, ByVal Juzer As System.Guid, ByVal OdDat As Date, ByVal DoDat As Date)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Sifra = Sifra
            Me.Juzer = Juzer
            Me.OdDat = OdDat
            Me.DoDat = DoDat
        End Sub
    End Class
    
    ''' <summary>
    ''' After the FirmaID header come six body members in fixed order. Godina, Mjesec, VD and Vrsta
    ''' are Short, so they cannot hold values above 32767.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoPopulateRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoPopulateRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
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
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order follows the body order, so positional callers must keep Konto third,
        ''' between the Short values Godina and Mjesec.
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
    ''' Every member is a header, so the ServisiRequest5 body wrapper is sent empty. No Order values
    ''' apply, because Order only sequences body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiRequest5", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiRequest5
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Datum As Date
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Sifra As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Skladiste As Short
        
        ''' <summary>
        ''' VS is a Byte, limited to 0 through 255, while Skladiste is a Short.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public VS As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Datum As Date, ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal VS As Byte)
            MyBase.New
            Me.Datum = Datum
            Me.FirmaID = FirmaID
            Me.Sifra = Sifra
            Me.Skladiste = Skladiste
            Me.VS = VS
        End Sub
    End Class
    
    ''' <summary>
    ''' Also all headers, so an entire DataTable rides in the SOAP header. The table's size sets the
    ''' size of that header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SnimiZagRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SnimiZagRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Tip As Byte
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public isNew As Boolean
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public xDT As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Tip = Tip
            Me.isNew = isNew
            Me.xDT = xDT
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose three members are all headers, leaving its body wrapper empty. Here the
    ''' WrapperName matches the class name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SnimiResponse
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public newID As Integer
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public oldID As Integer
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public sOdgovor As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both IDs are Integer and adjacent, so a positional call that swaps newID and oldID
        ''' compiles silently.
        ''' </summary>
        Public Sub New(ByVal newID As Integer, ByVal oldID As Integer, ByVal sOdgovor As String)
            MyBase.New
            Me.newID = newID
            Me.oldID = oldID
            Me.sOdgovor = sOdgovor
        End Sub
    End Class
    
    ''' <summary>
    ''' FirmaID is a header; ZagID1, ZagID2 and Koef are body elements 0 to 2. Koef is Decimal, so
    ''' it keeps exact base-10 digits through serialization instead of becoming a binary floating
    ''' value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiPriRascjepi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiPriRascjepi
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ZagID1 As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ZagID2 As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Koef As Decimal
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The two Integer identifiers are adjacent, so a call that swaps ZagID1 and ZagID2
        ''' compiles without warning.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal Koef As Decimal)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID1 = ZagID1
            Me.ZagID2 = ZagID2
            Me.Koef = Koef
        End Sub
    End Class
    
    ''' <summary>
    ''' Mixes header and body like FactReq, with FirmaID as the header followed by three body
    ''' elements. Skladiste is Integer here but Short in ServisiRequest5, so a value copied from
    ''' this message may not fit there.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiRequestSaDatum", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiRequestSaDatum
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ZagID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Skladiste As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Datum_NaDan As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID = ZagID
            Me.Skladiste = Skladiste
            Me.Datum_NaDan = Datum_NaDan
        End Sub
    End Class
    
    ''' <summary>
    ''' All four members are headers, which leaves the body wrapper empty, as with ServisiRequest5.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiRequest4", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiRequest4
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public SerBr As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Sifra As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public TipEvidencije As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal SerBr As String, ByVal Sifra As String, ByVal TipEvidencije As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.SerBr = SerBr
            Me.Sifra = Sifra
            Me.TipEvidencije = TipEvidencije
        End Sub
    End Class
    
    ''' <summary>
    ''' A FirmaID header plus four body elements in order 0 to 3. xSort is free text that the proxy
    ''' does not validate.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="PrijenosniceReportsReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PrijenosniceReportsReq
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public RMZ_ID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public RMZ_OTAC_ID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public xSort As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public PodVD As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal RMZ_OTAC_ID As Integer, ByVal xSort As String, ByVal PodVD As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.RMZ_ID = RMZ_ID
            Me.RMZ_OTAC_ID = RMZ_OTAC_ID
            Me.xSort = xSort
            Me.PodVD = PodVD
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name differs from its wrapper: on the wire the body element is named
    ''' Servisi_ExportDeklaracija. Renaming the class leaves the message unchanged, but editing
    ''' WrapperName does not. It is the only message here with no header member; Firma travels in
    ''' the body as element 0 instead of the FirmaID header the other requests use.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="Servisi_ExportDeklaracija", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Servisi_ExportDeklaracijaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ZagID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Kolicinski As Boolean
        
        ''' <summary>
        ''' BrojimUlaz is a Byte, limited to 0 through 255, and mGZ is a Short.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public BrojimUlaz As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public mGZ As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public TKM As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all six fields, with the arguments in the same order as the body elements.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal BrojimUlaz As Byte, ByVal mGZ As Short, ByVal TKM As String)
            MyBase.New
            Me.Firma = Firma
            Me.ZagID = ZagID
            Me.Kolicinski = Kolicinski
            Me.BrojimUlaz = BrojimUlaz
            Me.mGZ = mGZ
            Me.TKM = TKM
        End Sub
    End Class
End Namespace
