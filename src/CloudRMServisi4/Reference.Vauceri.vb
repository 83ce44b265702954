Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel

Namespace CloudRMServisi4
    
    ''' <summary>
    ''' Wraps three body members and no headers in a Fakture_ExportExcel_v1_v2Response element: the
    ''' byte result at Order 0, sMsg at 1 and isZip at 2. This is the only class that spells its
    ''' message field sMsg rather than sMessage, so code handling several responses must go by each
    ''' class's own field names.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Fakture_ExportExcel_v1_v2Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Fakture_ExportExcel_v1_v2Response
        
        ''' <summary>
        ''' A byte array travels as base64 text, where every 3 bytes become 4 characters; a 10-byte
        ''' array becomes 16 characters after padding. Changing any Order value in this class
        ''' reorders the body elements, and the message would no longer match what the service
        ''' expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Fakture_ExportExcel_v1_v2Result As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMsg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isZip As Boolean
        
        ''' <summary>
        ''' Leaves every field at its default: Nothing for the array and the string, and False for
        ''' isZip.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter has the same name as a field, and VB names are not case-sensitive, so the
        ''' Me. qualifier is what makes the left side the field. Without it, each parameter would be
        ''' assigned to itself and the fields would stay at their defaults. The array is stored by
        ''' reference, so later changes the caller makes to it show up in this message.
        ''' </summary>
        Public Sub New(ByVal Fakture_ExportExcel_v1_v2Result As Byte(), ByVal sMsg As String, ByVal isZip As Boolean)
            MyBase.New
            Me.Fakture_ExportExcel_v1_v2Result = Fakture_ExportExcel_v1_v2Result
            Me.sMsg = sMsg
            Me.isZip = isZip
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper element is named PrometPredracuna_Byte, without the Request suffix the class
    ''' name has, and there are no header members. A fully built instance produces a
    ''' PrometPredracuna_Byte element containing Firma, OdDat, DoDat, NizPartnera_PLU, NizSkladista,
    ''' DnevnaObrada, isRealizovani, IsZip and sMessage, in Order 0 through 8.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PrometPredracuna_Byte", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PrometPredracuna_ByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        ''' <summary>
        ''' Date is a value type, so an instance made with the parameterless constructor sends
        ''' 1/1/0001 here, and in DoDat, unless the caller assigns a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public OdDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public DoDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public NizPartnera_PLU As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public NizSkladista As String
        
        ''' <summary>
        ''' Declared as Short, not Boolean, so this member and isRealizovani carry 16-bit integers
        ''' from -32768 to 32767 rather than true/false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public DnevnaObrada As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public isRealizovani As Short
        
        ''' <summary>
        ''' IsZip comes before sMessage here (Order 7, then 8). RM_KarticeRobe_Report_Sint_PSRequest
        ''' puts the same two names the other way round.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public IsZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters come in the same sequence as Order 0 to 8, so a positional call lines up
        ''' with the element order on the wire.
        ''' </summary>
        Public Sub New(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal DnevnaObrada As Short, ByVal isRealizovani As Short, ByVal IsZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.Firma = Firma
            Me.OdDat = OdDat
            Me.DoDat = DoDat
            Me.NizPartnera_PLU = NizPartnera_PLU
            Me.NizSkladista = NizSkladista
            Me.DnevnaObrada = DnevnaObrada
            Me.isRealizovani = isRealizovani
            Me.IsZip = IsZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the byte result, IsZip and sMessage in that order. Fakture_ExportExcel_v1_v2Response
    ''' puts its string before its flag, so code reading both responses should use field names, not
    ''' positions.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PrometPredracuna_ByteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PrometPredracuna_ByteResponse
        
        ''' <summary>
        ''' Sent as base64 text, which makes it about a third larger than the raw bytes; for
        ''' example, 300 bytes become 400 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PrometPredracuna_ByteResult As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public IsZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The byte array is kept by reference, not copied; IsZip and sMessage are stored as given.
        ''' </summary>
        Public Sub New(ByVal PrometPredracuna_ByteResult As Byte(), ByVal IsZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.PrometPredracuna_ByteResult = PrometPredracuna_ByteResult
            Me.IsZip = IsZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' FirmaID goes in the SOAP header, and the twelve body members VS through predracuniOT take
    ''' Order 0 to 11 inside the KarticeRobeReq wrapper. RM_KarticeRobe_Report_Sint_PSRequest has
    ''' the same fields except predracuniOT, but it puts FirmaID in the body and adds sMessage and
    ''' IsZip.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="KarticeRobeReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class KarticeRobeReq
        
        ''' <summary>
        ''' A header member has no Order and is written outside the wrapper element. Moving it into
        ''' the body, or the reverse, changes the message the service reads.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Declared as Short here, so it cannot hold values beyond 32767. A field of the same name
        ''' in InvStanjaReq is an Integer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public VS As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public nizSkladista As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public nizGrupa As String
        
        ''' <summary>
        ''' Like DoDat, this defaults to 1/1/0001 if it is never set after the parameterless
        ''' constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public OdDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public DoDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public WithDnevna As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Jezik As String
        
        ''' <summary>
        ''' Short, so it is limited to the range -32768 to 32767 like VS.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public iProizvodjacVrsta As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public ProizvodjacSifra As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public VN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public SamoTekuci As Boolean
        
        ''' <summary>
        ''' The last body member, at Order 11. Adding a member would need the next Order value to
        ''' keep the sequence unambiguous.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public predracuniOT As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' FirmaID is the first parameter even though it is a header. The remaining parameters
        ''' follow body Order 0 to 11.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal VS As Short, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal iProizvodjacVrsta As Short, ByVal ProizvodjacSifra As String, ByVal VN As String, ByVal SamoTekuci As Boolean, ByVal predracuniOT As Boolean)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.VS = VS
            Me.nizSkladista = nizSkladista
            Me.nizGrupa = nizGrupa
            Me.OdDat = OdDat
            Me.DoDat = DoDat
            Me.WithDnevna = WithDnevna
            Me.Jezik = Jezik
            Me.iProizvodjacVrsta = iProizvodjacVrsta
            Me.ProizvodjacSifra = ProizvodjacSifra
            Me.VN = VN
            Me.SamoTekuci = SamoTekuci
            Me.predracuniOT = predracuniOT
        End Sub
    End Class
    
    ''' <summary>
    ''' Bajtovi travels as a SOAP header, while sMessage and IsZip are body members at Order 0 and 1
    ''' inside the ReportOdgovor wrapper. The other byte-carrying responses here keep their payload
    ''' in the body instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReportOdgovor", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ReportOdgovor
        
        ''' <summary>
        ''' The base64 encoding still applies in the header, so a 3,000-byte array adds 4,000
        ''' characters of header content, outside the wrapped body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/"),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Bajtovi As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sMessage As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public IsZip As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array reference is stored directly, so the message shares the caller's buffer.
        ''' </summary>
        Public Sub New(ByVal Bajtovi As Byte(), ByVal sMessage As String, ByVal IsZip As Boolean)
            MyBase.New
            Me.Bajtovi = Bajtovi
            Me.sMessage = sMessage
            Me.IsZip = IsZip
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps fourteen body members, Order 0 to 13, in an RM_KarticeRobe_Report_Sint_PS element,
    ''' with no header members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RM_KarticeRobe_Report_Sint_PS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RM_KarticeRobe_Report_Sint_PSRequest
        
        ''' <summary>
        ''' Unlike in KarticeRobeReq, FirmaID is a body member here, placed first at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public VS As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public nizSkladista As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public nizGrupa As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public OdDat As Date
        
        ''' <summary>
        ''' OdDat and DoDat default to 1/1/0001 when not assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public DoDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public WithDnevna As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public Jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public iProizvodjacVrsta As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public ProizvodjacSifra As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public VN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public SamoTekuci As Boolean
        
        ''' <summary>
        ''' sMessage and IsZip are last, at Order 12 and 13, and IsZip follows sMessage, the reverse
        ''' of PrometPredracuna_ByteRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public sMessage As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=13)>  _
        Public IsZip As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches body Order 0 to 13 exactly, so each position maps to one
        ''' element in sequence.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal VS As Short, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal iProizvodjacVrsta As Short, ByVal ProizvodjacSifra As String, ByVal VN As String, ByVal SamoTekuci As Boolean, ByVal sMessage As String, ByVal IsZip As Boolean)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.VS = VS
            Me.nizSkladista = nizSkladista
            Me.nizGrupa = nizGrupa
            Me.OdDat = OdDat
            Me.DoDat = DoDat
            Me.WithDnevna = WithDnevna
            Me.Jezik = Jezik
            Me.iProizvodjacVrsta = iProizvodjacVrsta
            Me.ProizvodjacSifra = ProizvodjacSifra
            Me.VN = VN
            Me.SamoTekuci = SamoTekuci
            Me.sMessage = sMessage
            Me.IsZip = IsZip
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the byte result at Order 0, sMessage at 1 and IsZip at 2. This matches ReportOdgovor's
    ''' body order, but the bytes here are in the body rather than a header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RM_KarticeRobe_Report_Sint_PSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RM_KarticeRobe_Report_Sint_PSResponse
        
        ''' <summary>
        ''' Sent as base64 text; an empty array and Nothing are both possible values and are not
        ''' interchangeable in .NET code that reads Length.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public RM_KarticeRobe_Report_Sint_PSResult As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IsZip As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as passed, along with the string and flag.
        ''' </summary>
        Public Sub New(ByVal RM_KarticeRobe_Report_Sint_PSResult As Byte(), ByVal sMessage As String, ByVal IsZip As Boolean)
            MyBase.New
            Me.RM_KarticeRobe_Report_Sint_PSResult = RM_KarticeRobe_Report_Sint_PSResult
            Me.sMessage = sMessage
            Me.IsZip = IsZip
        End Sub
    End Class
    
    ''' <summary>
    ''' FirmaID is a header, and nine body members, VZID through isNew at Order 0 to 8, sit inside
    ''' the VaucerZag wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VaucerZag", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class VaucerZag
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Integer. A field of the same name appears in VaucerSta at Order 1 rather than 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public VZID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Naziv As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Izdavac As String
        
        ''' <summary>
        ''' VrijediOd and VrijediDo are value types that default to 1/1/0001 if the caller never
        ''' sets them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public VrijediOd As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public VrijediDo As Date
        
        ''' <summary>
        ''' Decimal keeps base-10 fractions exact; for example, 0.1 plus 0.2 is exactly 0.3, unlike
        ''' with Double.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public Vrijednost As Decimal
        
        ''' <summary>
        ''' Short, in the range -32768 to 32767.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Tip As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public Skladista As String
        
        ''' <summary>
        ''' Defaults to False when the parameterless constructor is used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public isNew As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' FirmaID is first even though it is a header; the rest follow body Order 0 to 8.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal VZID As Integer, ByVal Naziv As String, ByVal Izdavac As String, ByVal VrijediOd As Date, ByVal VrijediDo As Date, ByVal Vrijednost As Decimal, ByVal Tip As Short, ByVal Skladista As String, ByVal isNew As Boolean)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.VZID = VZID
            Me.Naziv = Naziv
            Me.Izdavac = Izdavac
            Me.VrijediOd = VrijediOd
            Me.VrijediDo = VrijediDo
            Me.Vrijednost = Vrijednost
            Me.Tip = Tip
            Me.Skladista = Skladista
            Me.isNew = isNew
        End Sub
    End Class
    
    ''' <summary>
    ''' newID travels as a header, and sOdgovor is the only body member inside the SnimiOdgovor
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SnimiOdgovor", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SnimiOdgovor
        
        ''' <summary>
        ''' An Integer header that is 0 unless set.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public newID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sOdgovor As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal newID As Integer, ByVal sOdgovor As String)
            MyBase.New
            Me.newID = newID
            Me.sOdgovor = sOdgovor
        End Sub
    End Class
    
    ''' <summary>
    ''' FirmaID is a header; VSID, VZID, SerBr, Kolicina and isNew are body members at Order 0 to 4
    ''' inside the VaucerSta wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VaucerSta", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class VaucerSta
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public VSID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public VZID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public SerBr As String
        
        ''' <summary>
        ''' Decimal, so fractional values keep exact base-10 digits.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Kolicina As Decimal
        
        ''' <summary>
        ''' Defaults to False with the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public isNew As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' FirmaID comes first, then the body members in Order 0 to 4.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal VSID As Integer, ByVal VZID As Integer, ByVal SerBr As String, ByVal Kolicina As Decimal, ByVal isNew As Boolean)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.VSID = VSID
            Me.VZID = VZID
            Me.SerBr = SerBr
            Me.Kolicina = Kolicina
            Me.isNew = isNew
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps FirmaID, zagId and data in a Vauceri_ImportSerijskih element, with all three in the
    ''' body and no headers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Vauceri_ImportSerijskih", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Vauceri_ImportSerijskihRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public zagId As Integer
        
        ''' <summary>
        ''' Sent as base64: a 1,000-byte array becomes ceil(1000/3) = 334 groups of 4 characters,
        ''' which is 1,336 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public data As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' data is kept by reference, so the caller's array and this message share one buffer.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal zagId As Integer, ByVal data As Byte())
            MyBase.New
            Me.FirmaID = FirmaID
            Me.zagId = zagId
            Me.data = data
        End Sub
    End Class
    
    ''' <summary>
    ''' The body holds a single string result, Vauceri_ImportSerijskihResult, inside the
    ''' Vauceri_ImportSerijskihResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Vauceri_ImportSerijskihResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Vauceri_ImportSerijskihResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Vauceri_ImportSerijskihResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Vauceri_ImportSerijskihResult As String)
            MyBase.New
            Me.Vauceri_ImportSerijskihResult = Vauceri_ImportSerijskihResult
        End Sub
    End Class
    
    ''' <summary>
    ''' FirmaID is a header; SkladID, VS and NaDan are body members at Order 0 to 2 inside the
    ''' InvStanjaReq wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvStanjaReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InvStanjaReq
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SkladID As Integer
        
        ''' <summary>
        ''' Integer here, whereas the VS fields in KarticeRobeReq and
        ''' RM_KarticeRobe_Report_Sint_PSRequest are Short.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public VS As Integer
        
        ''' <summary>
        ''' Defaults to 1/1/0001 if not assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public NaDan As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' FirmaID comes first, then the body fields in Order 0 to 2.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal VS As Integer, ByVal NaDan As Date)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.SkladID = SkladID
            Me.VS = VS
            Me.NaDan = NaDan
        End Sub
    End Class
    
    ''' <summary>
    ''' The DataTable travels as a header, and sMessage is the only body member inside the
    ''' InvStanjaResp wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvStanjaResp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InvStanjaResp
        
        ''' <summary>
        ''' DataTable is a reference type, and the constructor stores the table object the caller
        ''' passed, not a copy.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public newDT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal newDT As System.Data.DataTable, ByVal sMessage As String)
            MyBase.New
            Me.newDT = newDT
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Both FirmaID and saveDT are headers, so the table travels in the SOAP header. ZagID is the
    ''' only body member inside the InventuraSnimanje wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InventuraSnimanje", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class InventuraSnimanje
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' A DataTable header, stored by reference like newDT in InvStanjaResp.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public saveDT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ZagID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both header values and the single body value. The table is shared with the
        ''' caller, so changes made to it after construction appear in this message.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal saveDT As System.Data.DataTable, ByVal ZagID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.saveDT = saveDT
            Me.ZagID = ZagID
        End Sub
    End Class
End Namespace
