' Defines the SOAP message shapes and asynchronous completion results for a WCF client in the
' CloudRMServisi namespace. Each request or response class is a message contract. Its public
' fields become either SOAP headers or ordered children of a wrapper element, whose name and
' namespace come from the class attribute, so field order and wrapper names make up the wire
' format agreed with the service. The classes hold no logic: callers fill the fields, either
' through the parameterless constructor plus assignments or through the all-fields constructor,
' and WCF serializes them. The completion classes keep an object array handed to their constructor
' and unpack it by index, after checking for an error or a cancellation.
Option Strict On
Option Explicit On


Namespace CloudRMServisi
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Servisi_ExportDeklaracijaCSV", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class Servisi_ExportDeklaracijaCSVRequest
        
        ''' <summary>
        ''' Order values fix the sequence of body elements inside the wrapper, counting up from 0.
        ''' Inserting a member or renumbering shifts the element sequence the service expects. Here
        ''' Firma travels in the body, whereas every other request class in this file sends its firm
        ''' identifier as a header.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public ZagID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Kolicinski As Boolean
        
        ''' <summary>
        ''' Byte holds only 0 to 255. Assigning a larger Integer needs an explicit conversion under
        ''' Option Strict, and that conversion throws OverflowException: CByte(300) fails rather
        ''' than wrapping.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public BrojimUlaz As Byte
        
        ''' <summary>
        ''' Short holds -32768 to 32767. Like the Byte field above, it cannot carry a wider value
        ''' without an explicit conversion that may overflow.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public mGZ As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public TKM As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public bSamoNoveCijene As Boolean
        
        ''' <summary>
        ''' This constructor lets WCF create an empty instance and then fill the fields when reading
        ''' a message. Fields a caller never sets keep their type defaults: Nothing for strings,
        ''' False for Boolean and 0 for numbers.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter has the same name as a field, so the Me. prefix is what targets the
        ''' field. Without it, Firma = Firma would assign the parameter to itself and leave the
        ''' field at Nothing.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal BrojimUlaz As Byte, ByVal mGZ As Short, ByVal TKM As String, ByVal bSamoNoveCijene As Boolean)
            MyBase.New
            Me.Firma = Firma
            Me.ZagID = ZagID
            Me.Kolicinski = Kolicinski
            Me.BrojimUlaz = BrojimUlaz
            Me.mGZ = mGZ
            Me.TKM = TKM
            Me.bSamoNoveCijene = bSamoNoveCijene
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the reply to the export request above. Its single body member carries the whole
    ''' result as raw bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Servisi_ExportDeklaracijaCSVResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class Servisi_ExportDeklaracijaCSVResponse
        
        ''' <summary>
        ''' The XmlElement attribute takes effect when the XmlSerializer formats the message, and it
        ''' writes the byte array as base64 text. Base64 uses four characters per three bytes, so a
        ''' 3,000-byte result travels as 4,000 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Servisi_ExportDeklaracijaCSVResult As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Used when building a response in code. A Nothing argument leaves the result field
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal Servisi_ExportDeklaracijaCSVResult As Byte())
            MyBase.New
            Me.Servisi_ExportDeklaracijaCSVResult = Servisi_ExportDeklaracijaCSVResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with a header plus thirteen ordered body members. The wrapper name ServisiRequest14
    ''' must match the element the service expects, independent of the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiRequest14", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class ServisiRequest14
        
        ''' <summary>
        ''' MessageHeaderAttribute moves FirmaID out of the wrapper into the SOAP header block.
        ''' Headers take no Order value and are matched by element name and namespace, so renaming
        ''' this field renames the header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Sifra As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public KataloskiBr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public NazivArtikla As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public Grupe As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public JeZbirno_JeKupac As Boolean
        
        ''' <summary>
        ''' Guid is a value type, so this field cannot be Nothing and always has a value to
        ''' serialize, even when the caller never assigns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Juzer As System.Guid
        
        ''' <summary>
        ''' Kept as Short, so a caller holding an Integer must convert explicitly under Option
        ''' Strict, and values outside the Short range fail there rather than on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public VrstaDok As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public SamoValidniPredRn As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public Kupac_Primalac As String
        
        ''' <summary>
        ''' Byte range again: only 0 to 255 can be sent in this member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public StatusKnjizeno As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public ZamjenskaGrupa As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public Proizvodjac As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public Brend As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are positional. The four adjacent String parameters Sifra, KataloskiBr,
        ''' NazivArtikla and Grupe can be swapped by mistake and still compile, sending the values
        ''' under the wrong elements. Named arguments avoid that.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Sifra = Sifra
            Me.KataloskiBr = KataloskiBr
            Me.NazivArtikla = NazivArtikla
            Me.Grupe = Grupe
            Me.JeZbirno_JeKupac = JeZbirno_JeKupac
            Me.Juzer = Juzer
            Me.VrstaDok = VrstaDok
            Me.SamoValidniPredRn = SamoValidniPredRn
            Me.Kupac_Primalac = Kupac_Primalac
            Me.StatusKnjizeno = StatusKnjizeno
            Me.ZamjenskaGrupa = ZamjenskaGrupa
            Me.Proizvodjac = Proizvodjac
            Me.Brend = Brend
        End Sub
    End Class
    
    ''' <summary>
    ''' Body members 0 through 12 repeat ServisiRequest14 with the same names, types and Order
    ''' values. OdDat and DoDat are added at 13 and 14, so code filling one class can copy fields
    ''' one to one into the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiRequest15", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class ServisiRequest15
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Sifra As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public KataloskiBr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public NazivArtikla As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public Grupe As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public JeZbirno_JeKupac As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Juzer As System.Guid
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public VrstaDok As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public SamoValidniPredRn As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public Kupac_Primalac As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public StatusKnjizeno As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public ZamjenskaGrupa As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public Proizvodjac As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public Brend As String
        
        ''' <summary>
        ''' Date is written as an XML dateTime. Whether a time-zone offset appears depends on the
        ''' value's Kind: Utc gives a Z suffix, Local gives an offset, and Unspecified gives none.
        ''' The same moment can therefore reach the service in different forms.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public OdDat As Date
        
        ''' <summary>
        ''' Positioned immediately after OdDat. The service reads the two dates by element name
        ''' inside the wrapper, in Order sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public DoDat As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' OdDat and DoDat are the last two parameters and share a type, so passing them in reverse
        ''' compiles without complaint.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String, ByVal OdDat As Date, ByVal DoDat As Date)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Sifra = Sifra
            Me.KataloskiBr = KataloskiBr
            Me.NazivArtikla = NazivArtikla
            Me.Grupe = Grupe
            Me.JeZbirno_JeKupac = JeZbirno_JeKupac
            Me.Juzer = Juzer
            Me.VrstaDok = VrstaDok
            Me.SamoValidniPredRn = SamoValidniPredRn
            Me.Kupac_Primalac = Kupac_Primalac
            Me.StatusKnjizeno = StatusKnjizeno
            Me.ZamjenskaGrupa = ZamjenskaGrupa
            Me.Proizvodjac = Proizvodjac
            Me.Brend = Brend
            Me.OdDat = OdDat
            Me.DoDat = DoDat
        End Sub
    End Class
    
    ''' <summary>
    ''' Smaller request: one header and three body members at Orders 0 to 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ArtikalInfoPLUReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class ArtikalInfoPLUReq
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' PLUovi is a single String rather than an array. Whatever separators a caller puts
        ''' between entries are carried unchanged as text inside one element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PLUovi As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public JeZbirno As Boolean
        
        ''' <summary>
        ''' Same Guid behavior as in the larger requests: a value is sent even if never assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Juzer As System.Guid
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal PLUovi As String, ByVal JeZbirno As Boolean, ByVal Juzer As System.Guid)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.PLUovi = PLUovi
            Me.JeZbirno = JeZbirno
            Me.Juzer = Juzer
        End Sub
    End Class
    
    ''' <summary>
    ''' The header field here is named xFirmaID, and a header with no explicit Name takes the member
    ''' name. This message therefore carries an xFirmaID header element, not a FirmaID one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiPovratReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class ServisiPovratReq
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public xFirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public xVN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public xNALOG As String
        
        ''' <summary>
        ''' Dates sent in this body follow the same dateTime Kind rules as OdDat above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public xDATNALOG As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public xSkladiste As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public pVD As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public BrojDokumentaZaPovrat As String
        
        ''' <summary>
        ''' pGNC is placed last, at Order 6, after the String member BrojDokumentaZaPovrat.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public pGNC As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight positional arguments with three Short values in a row (xSkladiste, pVD and,
        ''' further on, pGNC), so mixing them up compiles and sends wrong numbers.
        ''' </summary>
        Public Sub New(ByVal xFirmaID As String, ByVal xVN As String, ByVal xNALOG As String, ByVal xDATNALOG As Date, ByVal xSkladiste As Short, ByVal pVD As Short, ByVal BrojDokumentaZaPovrat As String, ByVal pGNC As Short)
            MyBase.New
            Me.xFirmaID = xFirmaID
            Me.xVN = xVN
            Me.xNALOG = xNALOG
            Me.xDATNALOG = xDATNALOG
            Me.xSkladiste = xSkladiste
            Me.pVD = pVD
            Me.BrojDokumentaZaPovrat = BrojDokumentaZaPovrat
            Me.pGNC = pGNC
        End Sub
    End Class
    
    ''' <summary>
    ''' Members come in numbered pairs placed next to each other in Order: ZagID1 and ZagID2 at 0
    ''' and 1, SkladID1 and SkladID2 at 2 and 3, VS1 and VS2 at 4 and 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PrijenosniceRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class PrijenosniceRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ZagID1 As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public ZagID2 As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public SkladID1 As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public SkladID2 As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public VS1 As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public VS2 As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public Datum As Date
        
        ''' <summary>
        ''' The three Short members xGNC, xGK and xGz sit at Orders 7 to 9, in that sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public xGNC As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public xGK As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public xGz As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public NacinCijena As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public Jezik As String
        
        ''' <summary>
        ''' A DataTable body member is serialized with its schema and rows, so message size grows
        ''' with the table. DataTable XML serialization also rejects a table with no TableName, so
        ''' one must be set before sending.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public DTPolazno As System.Data.DataTable
        
        ''' <summary>
        ''' Comes after the table at Order 13, so it follows the full table content in the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public NastaloOdZag As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fifteen positional parameters that match the fields one to one. DTPolazno is stored as
        ''' the same reference the caller passes, so later edits to that table before sending are
        ''' included.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID1 = ZagID1
            Me.ZagID2 = ZagID2
            Me.SkladID1 = SkladID1
            Me.SkladID2 = SkladID2
            Me.VS1 = VS1
            Me.VS2 = VS2
            Me.Datum = Datum
            Me.xGNC = xGNC
            Me.xGK = xGK
            Me.xGz = xGz
            Me.NacinCijena = NacinCijena
            Me.Jezik = Jezik
            Me.DTPolazno = DTPolazno
            Me.NastaloOdZag = NastaloOdZag
        End Sub
    End Class
    
    ''' <summary>
    ''' Three body members follow the header. POSKasaReq5 further down repeats this layout and adds
    ''' one more member at Order 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="POSKasaRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class POSKasaRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Skladiste As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Kasa_ili_Stol As Short
        
        ''' <summary>
        ''' Unlike the two Short members before it, this one is an Integer and accepts the full
        ''' Int32 range.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public BF_ili_Smjena As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Skladiste = Skladiste
            Me.Kasa_ili_Stol = Kasa_ili_Stol
            Me.BF_ili_Smjena = BF_ili_Smjena
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a table of rows and a flag. The flag follows the table at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiPosNarudzbe", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class ServisiPosNarudzbe
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' The DataTable serialization rules from PrijenosniceRequest apply here too: it needs a
        ''' TableName, and it travels with its schema.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public xDT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public NarudzbeSuZaglavlja As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the table reference as given, so the caller's table and this field are the same
        ''' object until the message is written.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal NarudzbeSuZaglavlja As Boolean)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.xDT = xDT
            Me.NarudzbeSuZaglavlja = NarudzbeSuZaglavlja
        End Sub
    End Class
    
    ''' <summary>
    ''' Same header and first three body members as POSKasaRequest, with identical Orders, plus
    ''' SaNarudzbama at Order 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="POSKasaReq5", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class POSKasaReq5
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Skladiste As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Kasa_ili_Stol As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public BF_ili_Smjena As Integer
        
        ''' <summary>
        ''' SaNarudzbama is a Short, not a Boolean, so the service can receive any value in the
        ''' Short range here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public SaNarudzbama As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal SaNarudzbama As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Skladiste = Skladiste
            Me.Kasa_ili_Stol = Kasa_ili_Stol
            Me.BF_ili_Smjena = BF_ili_Smjena
            Me.SaNarudzbama = SaNarudzbama
        End Sub
    End Class
    
    ''' <summary>
    ''' Header plus an integer and a string at Orders 0 and 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoPrintReportsReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class RobnoPrintReportsReq
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public RMZ_ID As Integer
        
        ''' <summary>
        ''' xSort is sent as plain text exactly as assigned; nothing here checks its content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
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
    
    ''' <summary>
    ''' Both members are headers, so the wrapper element in the body has no children. Every value in
    ''' this response is read from the SOAP header block.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoResponseDS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class RobnoResponseDS
        
        ''' <summary>
        ''' A DataSet as a header is serialized with its schema and all tables inside the header
        ''' section, so large results make large headers.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public returnDS As System.Data.DataSet
        
        ''' <summary>
        ''' Read by name from the headers alongside returnDS.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal returnDS As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.returnDS = returnDS
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Combines document fields with a table of rows, in Orders 0 to 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="FaktureRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class FaktureRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public uZagID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Kupac As String
        
        ''' <summary>
        ''' Date value subject to the same dateTime Kind rules as the other date members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public DatDok As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public SkladID As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public VS As Short
        
        ''' <summary>
        ''' Last body member at Order 5. It needs a TableName for serialization, like the other
        ''' DataTable members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public DTStavke As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal Kupac As String, ByVal DatDok As Date, ByVal SkladID As Short, ByVal VS As Short, ByVal DTStavke As System.Data.DataTable)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.uZagID = uZagID
            Me.Kupac = Kupac
            Me.DatDok = DatDok
            Me.SkladID = SkladID
            Me.VS = VS
            Me.DTStavke = DTStavke
        End Sub
    End Class
    
    ''' <summary>
    ''' Completion data for an asynchronous call. The constructor hands the exception, the cancelled
    ''' flag and the user state to AsyncCompletedEventArgs and keeps the results array for the two
    ''' typed properties below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ArtikalInfo_Datumi_ZaPripremniCjenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept as the reference handed in. Position 0 feeds sOdgovor and position 1 feeds Result,
        ''' so an array shorter than two elements makes a property throw IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property sOdgovor() As String
            Get
                ' RaiseExceptionIfNecessary throws TargetInvocationException wrapping Error when
                ' an exception was recorded, and InvalidOperationException when the call was
                ' cancelled. A failed call therefore never returns a value here.
                Me.RaiseExceptionIfNecessary
                ' Option Strict requires this explicit cast from Object. Nothing passes through as
                ' Nothing, while a value that cannot convert to String throws
                ' InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Casting Object to DataTable only succeeds when the element is a DataTable or
                ' Nothing; any other type throws InvalidCastException.
                Return CType(Me.results(1),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern as the class above, but position 0 is read as an Integer named odgovor and
    ''' position 1 as a String. The next five classes share this exact layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SkladCijene_Servis_KopirajCijeneCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same two-slot array contract as the earlier completion class: index 0 for odgovor, index
        ''' 1 for Result.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' CType from Object to Integer goes through the VB conversion helpers. A boxed 42
                ' or the string "42" both yield 42, "abc" throws InvalidCastException, and Nothing
                ' yields 0, which reads the same as a genuine 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading Result also calls the error check first, so either property alone is
                ' enough to surface a failure.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout: odgovor at index 0 as Integer, Result at index 1 as String, each guarded by the
    ''' error check.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SkladCijene_Servis_MarzaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing element at index 0 reads as 0 here too, because Nothing converts to 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same two-slot layout and error check as the other price-related completion classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SkladCijene_Servis_PromjenaCijeneCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' The Integer conversion rules shown for KopirajCijene apply unchanged.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same two-slot layout, with each property raising the recorded error or cancellation before
    ''' reading.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SkladCijene_Servis_MinMarzaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled call throws InvalidOperationException at this point rather than
                ' returning 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same two-slot layout as the classes above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SkladCijene_Servis_AtraktivniCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' The Integer conversion and Nothing-to-0 behavior match the other odgovor
                ' properties.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Last of the completion classes with the two-slot layout: odgovor from index 0, Result from
    ''' index 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SkladCijene_Servis_AktivirajDeaktivirajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' As in the other classes, a failed call throws TargetInvocationException here,
                ' with the original exception available as its InnerException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' String cast: Nothing stays Nothing, so callers must handle a Nothing Result
                ' separately from an empty string.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
End Namespace
