' Defines the SOAP message shapes exchanged with a WCF service. Each class is a typed request or
' response whose public fields map one-to-one onto either message headers or ordered elements
' inside a named wrapper element. Most requests carry FirmaID as a header and their other inputs
' as body members, while responses split their results between headers and body in the same way.
' The three Report_* request/response pairs are identified on the wire by their wrapper names
' rather than their class names, and each of those responses returns a byte array together with
' IsZip and sMessage. Every class has an empty constructor for setting fields one by one and a
' full constructor that only copies its arguments, so no class validates input, shares state with
' another, or needs calls in a particular order.
Option Strict On
Option Explicit On


Namespace CloudRMServisi3
    
    ''' <summary>
    ''' Both members are headers, so the wrapper element in the body is always empty. The Integer
    ''' result and the string both arrive through SOAP headers in the shared namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiResponse
        
        ''' <summary>
        ''' The field name is sent exactly as spelled here, so renaming it changes the header
        ''' element name and the other side will no longer match it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public SMessgae As String
        
        ''' <summary>
        ''' An Integer header. When the incoming message lacks this header, it keeps the default
        ''' value 0, so callers cannot tell 0 apart from a missing value.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public odgovor As Integer
        
        ''' <summary>
        ''' The empty constructor leaves SMessgae as Nothing and odgovor as 0, and the caller sets
        ''' the fields afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both arguments unchanged. Each parameter shadows the field of the same name, so
        ''' the Me. prefix is what targets the field.
        ''' </summary>
        Public Sub New(ByVal SMessgae As String, ByVal odgovor As Integer)
            MyBase.New
            Me.SMessgae = SMessgae
            Me.odgovor = odgovor
        End Sub
    End Class
    
    ''' <summary>
    ''' With IsWrapped true, the nine body members are written inside a MobilniCitaciReq element in
    ''' Order 0 through 8, while FirmaID travels separately as a header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MobilniCitaciReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MobilniCitaciReq
        
        ''' <summary>
        ''' This is a header rather than a body member, so it sits outside the wrapper element and
        ''' takes no part in the Order numbering of the fields that follow.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Order values fix the sequence of body elements. Swapping two Order numbers changes the
        ''' wire layout even though the VB code still compiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ZagID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Skladiste As Integer
        
        ''' <summary>
        ''' A Date is a value type, so if it is never set it goes out as Date.MinValue (0001-01-01)
        ''' rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Datum_NaDan As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public VS_VD As Short
        
        ''' <summary>
        ''' A whole DataTable travels inside the body. The full constructor stores the caller's
        ''' reference, so later changes to that table before the send are what get serialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public DTStavke As System.Data.DataTable
        
        ''' <summary>
        ''' When it is left unset, this Boolean is sent as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public NoviDok As Boolean
        
        ''' <summary>
        ''' ZagID2, SkladID2 and VS2 follow the earlier body members at Order 6 to 8, so they come
        ''' after NoviDok in the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public ZagID2 As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public SkladID2 As Integer
        
        ''' <summary>
        ''' A Short field, limited to -32768..32767, like VS_VD at Order 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public VS2 As Short
        
        ''' <summary>
        ''' A new MobilniCitaciReq() with no fields set would send FirmaID as Nothing, ZagID 0,
        ''' Datum_NaDan as Date.MinValue, DTStavke as Nothing and NoviDok False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the header first and then the body Order sequence. Each one is
        ''' assigned straight to its field with no check.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID = ZagID
            Me.Skladiste = Skladiste
            Me.Datum_NaDan = Datum_NaDan
            Me.VS_VD = VS_VD
            Me.DTStavke = DTStavke
            Me.NoviDok = NoviDok
            Me.ZagID2 = ZagID2
            Me.SkladID2 = SkladID2
            Me.VS2 = VS2
        End Sub
    End Class
    
    ''' <summary>
    ''' The wire wrapper is Report_PrometFakturaByte, which differs from the class name. Renaming
    ''' the class is therefore local to VB, but changing WrapperName changes the element the service
    ''' receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_PrometFakturaByte", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Report_PrometFakturaByteRequest
        
        ''' <summary>
        ''' Unlike most requests in this namespace, the firm identifier here is a body member at
        ''' Order 0, not a header.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        ''' <summary>
        ''' OdDat and DoDat are independent Date fields. Nothing here checks that OdDat is not later
        ''' than DoDat.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public OdDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public DoDat As Date
        
        ''' <summary>
        ''' NizPartnera_PLU, NizSkladista, xNizNaloga and NizObrJed_PLU are plain strings passed
        ''' through unchanged. Any format inside them is left to the receiving side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public NizPartnera_PLU As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public NizSkladista As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public xNizNaloga As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public NizObrJed_PLU As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public isFakture As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public DnevnaObrada As Short
        
        ''' <summary>
        ''' This is Short, not Boolean, despite its is-prefix, so any value in the Short range can
        ''' be sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public isSamoFiskalni As Short
        
        ''' <summary>
        ''' IsZip and sMessage appear in both this request and its response, each at the end of the
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public IsZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Lets callers build the request and assign only the members they need. The rest keep
        ''' their type defaults (Nothing, 0, False or Date.MinValue).
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The twelve parameters match body Order 0 through 11 one-to-one, so each argument lands
        ''' in the body element of the same position.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByVal IsZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.Firma = Firma
            Me.OdDat = OdDat
            Me.DoDat = DoDat
            Me.NizPartnera_PLU = NizPartnera_PLU
            Me.NizSkladista = NizSkladista
            Me.xNizNaloga = xNizNaloga
            Me.NizObrJed_PLU = NizObrJed_PLU
            Me.isFakture = isFakture
            Me.DnevnaObrada = DnevnaObrada
            Me.isSamoFiskalni = isSamoFiskalni
            Me.IsZip = IsZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Response pair of Report_PrometFakturaByteRequest. Its wrapper element is named
    ''' Report_PrometFakturaByteResponse, and all three members are body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_PrometFakturaByteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Report_PrometFakturaByteResponse
        
        ''' <summary>
        ''' XmlElementAttribute with base64Binary marks the byte array for base64 text encoding. A
        ''' Nothing array leaves the result as Nothing rather than an empty array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Report_PrometFakturaByteResult() As Byte
        
        ''' <summary>
        ''' Read back from the body after the byte result, at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public IsZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference, not a copy, so changing the array afterwards
        ''' changes this message's content.
        ''' </summary>
        Public Sub New(ByVal Report_PrometFakturaByteResult() As Byte, ByVal IsZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.Report_PrometFakturaByteResult = Report_PrometFakturaByteResult
            Me.IsZip = IsZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same twelve body members and Order sequence as Report_PrometFakturaByteRequest. Only the
    ''' wrapper name Report_PrometFakturaByte_PoDanima distinguishes the two on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_PrometFakturaByte_PoDanima", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Report_PrometFakturaByte_PoDanimaRequest
        
        ''' <summary>
        ''' Like the other report requests, Firma is carried in the body at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public OdDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public DoDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public NizPartnera_PLU As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public NizSkladista As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public xNizNaloga As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public NizObrJed_PLU As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public isFakture As Boolean
        
        ''' <summary>
        ''' DnevnaObrada is a Short in all three report requests, so its range is -32768..32767.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public DnevnaObrada As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public isSamoFiskalni As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public IsZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Field-for-field copy with no defaults filled in; a Nothing string argument stays
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal isSamoFiskalni As Short, ByVal IsZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.Firma = Firma
            Me.OdDat = OdDat
            Me.DoDat = DoDat
            Me.NizPartnera_PLU = NizPartnera_PLU
            Me.NizSkladista = NizSkladista
            Me.xNizNaloga = xNizNaloga
            Me.NizObrJed_PLU = NizObrJed_PLU
            Me.isFakture = isFakture
            Me.DnevnaObrada = DnevnaObrada
            Me.isSamoFiskalni = isSamoFiskalni
            Me.IsZip = IsZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Response pair for the PoDanima request, laid out the same way as
    ''' Report_PrometFakturaByteResponse but with its own wrapper and result element names.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_PrometFakturaByte_PoDanimaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Report_PrometFakturaByte_PoDanimaResponse
        
        ''' <summary>
        ''' The result element name differs from the one in Report_PrometFakturaByteResponse, so the
        ''' two responses cannot be read with each other's class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Report_PrometFakturaByte_PoDanimaResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public IsZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the array, flag and message as given, without checking them against each other.
        ''' </summary>
        Public Sub New(ByVal Report_PrometFakturaByte_PoDanimaResult() As Byte, ByVal IsZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.Report_PrometFakturaByte_PoDanimaResult = Report_PrometFakturaByte_PoDanimaResult
            Me.IsZip = IsZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Has eleven body members rather than twelve. There is no isSamoFiskalni, so IsZip moves to
    ''' Order 9 and sMessage to Order 10.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_PrometKalkulacijaByte", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Report_PrometKalkulacijaByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public OdDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public DoDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public NizPartnera_PLU As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public NizSkladista As String
        
        ''' <summary>
        ''' xNizNaloga keeps the same Order 5 position as in the other two report requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public xNizNaloga As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public NizObrJed_PLU As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public isFakture As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public DnevnaObrada As Short
        
        ''' <summary>
        ''' Order 9 here, but Order 10 in the Faktura requests, so these request classes cannot be
        ''' swapped for one another.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public IsZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The eleven parameters line up with body Order 0 through 10.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal xNizNaloga As String, ByVal NizObrJed_PLU As String, ByVal isFakture As Boolean, ByVal DnevnaObrada As Short, ByVal IsZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.Firma = Firma
            Me.OdDat = OdDat
            Me.DoDat = DoDat
            Me.NizPartnera_PLU = NizPartnera_PLU
            Me.NizSkladista = NizSkladista
            Me.xNizNaloga = xNizNaloga
            Me.NizObrJed_PLU = NizObrJed_PLU
            Me.isFakture = isFakture
            Me.DnevnaObrada = DnevnaObrada
            Me.IsZip = IsZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Response of the Kalkulacija report, with the same three-member shape as the other report
    ''' responses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_PrometKalkulacijaByteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Report_PrometKalkulacijaByteResponse
        
        ''' <summary>
        ''' A Kalkulacija-specific element name wraps the base64 byte content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Report_PrometKalkulacijaByteResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public IsZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments as given. The byte array is shared with the caller.
        ''' </summary>
        Public Sub New(ByVal Report_PrometKalkulacijaByteResult() As Byte, ByVal IsZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.Report_PrometKalkulacijaByteResult = Report_PrometKalkulacijaByteResult
            Me.IsZip = IsZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' A general byte response. Here the byte array is a header rather than the first body member
    ''' as in the report responses, so its bytes travel outside the wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ByteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ByteResponse
        
        ''' <summary>
        ''' A header holding base64 bytes. Large arrays therefore end up in the SOAP header section.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/"), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public data() As Byte
        
        ''' <summary>
        ''' Within the body, sMessage comes before isZip, the reverse of the report responses, where
        ''' IsZip precedes sMessage.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sMessage As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public isZip As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order is data, sMessage, isZip, which is neither a body Order sequence nor the
        ''' order used by the report responses.
        ''' </summary>
        Public Sub New(ByVal data() As Byte, ByVal sMessage As String, ByVal isZip As Boolean)
            MyBase.New
            Me.data = data
            Me.sMessage = sMessage
            Me.isZip = isZip
        End Sub
    End Class
    
    ''' <summary>
    ''' FirmaID is a header, and eleven body members follow in Order 0 through 10. The class name
    ''' counts only the parameters apart from FirmaID and DS, not all of them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Request9Params", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Request9Params
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' An entire DataSet goes in the body at Order 0. Its tables and any schema travel with
        ''' whatever the DataSet serializer writes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public DS As System.Data.DataSet
        
        ''' <summary>
        ''' odDatuma and doDatuma are not compared with each other here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public odDatuma As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public doDatuma As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public GroupPolja As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public KontrolnoPolje As Short
        
        ''' <summary>
        ''' StatusKnjizeno, ProizvUvoznik and ObrJedPrimalac are Bytes, so each accepts only 0..255.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public StatusKnjizeno As Byte
        
        ''' <summary>
        ''' Sent as False when left unset, so an unset field cannot be told apart from an explicit
        ''' False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public BarKod As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public ProizvUvoznik As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public ObrJedPrimalac As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public Jezik As String
        
        ''' <summary>
        ''' VrstaJM and StronoPrij are Shorts at Order 10 and 11, the last two body elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public VrstaJM As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public StronoPrij As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Thirteen parameters, with the header FirmaID first. The DataSet is stored by reference.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.DS = DS
            Me.odDatuma = odDatuma
            Me.doDatuma = doDatuma
            Me.GroupPolja = GroupPolja
            Me.KontrolnoPolje = KontrolnoPolje
            Me.StatusKnjizeno = StatusKnjizeno
            Me.BarKod = BarKod
            Me.ProizvUvoznik = ProizvUvoznik
            Me.ObrJedPrimalac = ObrJedPrimalac
            Me.Jezik = Jezik
            Me.VrstaJM = VrstaJM
            Me.StronoPrij = StronoPrij
        End Sub
    End Class
    
    ''' <summary>
    ''' A small request: the FirmaID header plus three body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PartnerInfoReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PartnerInfoReq
        
        ''' <summary>
        ''' Header field, the same as FirmaID in the other request classes that use it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Partner As String
        
        ''' <summary>
        ''' The Byte limits Tip to 0..255. Under Option Strict, passing an Integer needs CByte,
        ''' which throws for values above 255.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Tip As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Jezik As String
        
        ''' <summary>
        ''' Fields default to Nothing and 0 until they are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Partner As String, ByVal Tip As Byte, ByVal Jezik As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Partner = Partner
            Me.Tip = Tip
            Me.Jezik = Jezik
        End Sub
    End Class
    
    ''' <summary>
    ''' Opis arrives as a header, and the four Decimal amounts follow in the body in the order kDug,
    ''' kPot, dDug, dPot.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PartnerInfoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PartnerInfoResponse
        
        ''' <summary>
        ''' Being a header, Opis is read separately from the wrapped body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Opis As String
        
        ''' <summary>
        ''' Decimal keeps base-10 precision, so amounts in these four fields are held exactly rather
        ''' than as binary floating-point values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public kDug As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public kPot As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public dDug As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public dPot As Decimal
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the description and the four amounts with no arithmetic or checks.
        ''' </summary>
        Public Sub New(ByVal Opis As String, ByVal kDug As Decimal, ByVal kPot As Decimal, ByVal dDug As Decimal, ByVal dPot As Decimal)
            MyBase.New
            Me.Opis = Opis
            Me.kDug = kDug
            Me.kPot = kPot
            Me.dDug = dDug
            Me.dPot = dPot
        End Sub
    End Class
    
    ''' <summary>
    ''' Shaped like Request9Params but built around a single NaDan date and an Integer BrojDana in
    ''' place of a date range, with body Order 0 through 8.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Request8Params", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Request8Params
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public DS As System.Data.DataSet
        
        ''' <summary>
        ''' Sent as Date.MinValue if never set, the same as the other Date fields here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public NaDan As Date
        
        ''' <summary>
        ''' An Integer, so it can hold values beyond the Short range used elsewhere. Negative values
        ''' are not rejected here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public BrojDana As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public GroupPolja As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public KontrolnoPolje As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public StatusKnjizeno As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Jezik As String
        
        ''' <summary>
        ''' Vrsta is a Byte in the range 0..255, separate from the Short VrstaJM at Order 8.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public Vrsta As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public VrstaJM As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Ten parameters. FirmaID goes to the header and the rest go to the body in constructor
        ''' order.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal NaDan As Date, ByVal BrojDana As Integer, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal Jezik As String, ByVal Vrsta As Byte, ByVal VrstaJM As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.DS = DS
            Me.NaDan = NaDan
            Me.BrojDana = BrojDana
            Me.GroupPolja = GroupPolja
            Me.KontrolnoPolje = KontrolnoPolje
            Me.StatusKnjizeno = StatusKnjizeno
            Me.Jezik = Jezik
            Me.Vrsta = Vrsta
            Me.VrstaJM = VrstaJM
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the FirmaID header plus an Integer ID and a Byte flag in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PomDokRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PomDokRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ID As Integer
        
        ''' <summary>
        ''' A Byte rather than a Boolean, so any value from 0 to 255 can be sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public prikaziRealizovane As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments with no checks.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ID = ID
            Me.prikaziRealizovane = prikaziRealizovane
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a DataTable plus an isNew flag in the body under the FirmaID header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SnimiZagStaRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SnimiZagStaRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Precedes xDT in the body (Order 0 against Order 1).
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public isNew As Boolean
        
        ''' <summary>
        ''' The table reference passed to the constructor is the one serialized. Passing Nothing
        ''' sends no table.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public xDT As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Field-for-field copy in which the DataTable is shared with the caller.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.isNew = isNew
            Me.xDT = xDT
        End Sub
    End Class
    
    ''' <summary>
    ''' sMessage is a header, while oldID and NewID are body members at Order 0 and 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SnimiResponse
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Both IDs are Integers that default to 0, so 0 cannot be told apart from "not set" on
        ''' this type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public oldID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public NewID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the message and both IDs unchanged.
        ''' </summary>
        Public Sub New(ByVal sMessage As String, ByVal oldID As Integer, ByVal NewID As Integer)
            MyBase.New
            Me.sMessage = sMessage
            Me.oldID = oldID
            Me.NewID = NewID
        End Sub
    End Class
    
    ''' <summary>
    ''' Both members are headers, so the body carries only an empty ResponseDT wrapper element, and
    ''' the DataTable rides in the header section.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ResponseDT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ResponseDT
        
        ''' <summary>
        ''' A DataTable sent as a SOAP header. If it is Nothing, the receiver gets no table.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public retDT As System.Data.DataTable
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference and the message as given.
        ''' </summary>
        Public Sub New(ByVal retDT As System.Data.DataTable, ByVal sMessage As String)
            MyBase.New
            Me.retDT = retDT
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' FirmaID as a header, then three body members: a Short Skladiste, a string Dok and an Integer
    ''' GodinaRacuna.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="POSKasaRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class POSKasaRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Here Skladiste is a Short (limit 32767), while MobilniCitaciReq declares Skladiste as
        ''' Integer. A value such as 40000 fits that one but needs an overflowing CShort here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Skladiste As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Dok As String
        
        ''' <summary>
        ''' An Integer field that is sent as 0 when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public GodinaRacuna As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the four arguments. Dok is kept as passed, including Nothing.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Dok As String, ByVal GodinaRacuna As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Skladiste = Skladiste
            Me.Dok = Dok
            Me.GodinaRacuna = GodinaRacuna
        End Sub
    End Class
End Namespace
