' Defines wrapped message contracts for four service operations: request and response pairs for
' ZbirneNar_CboDobavljacaNaNarudzbi, RM_KarticeRobe_Report and RM_KarticeRobe_Report_Sint, and a
' request for Fakture_ExportExcel_v1_v2. Each class is a plain holder with a parameterless
' constructor that leaves the fields at their defaults and a constructor that copies every
' argument into the field of the same name. The MessageContract and MessageBodyMember attributes
' decide the wire form. Each body is one wrapper element named by WrapperName, with one child per
' public field in ascending Order. Each response carries its main result as a Byte array sent as
' base64, and the two report responses add sMessage and IsZip after it.
Option Strict On
Option Explicit On


Namespace CloudRMServisi4
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ZbirneNar_CboDobavljacaNaNarudzbi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ZbirneNar_CboDobavljacaNaNarudzbiRequest
        
        ''' <summary>
        ''' The message is wrapped, so the body is one element named by WrapperName in the tempuri
        ''' namespace, holding the members in Order. Each element is named after its field, so
        ''' renaming or reordering a field changes what the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Order 1 places NazID after FirmaID in the body. As an Integer it is always sent, and it
        ''' goes out as 0 when never set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public NazID As Integer
        
        ''' <summary>
        ''' The fields start at their defaults: FirmaID is Nothing and NazID is 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments map one-to-one to the fields with no checks, so a Nothing FirmaID is kept
        ''' and sent as is.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal NazID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.NazID = NazID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ZbirneNar_CboDobavljacaNaNarudzbiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class ZbirneNar_CboDobavljacaNaNarudzbiResponse
        
        ''' <summary>
        ''' The bytes travel as base64 text, four characters for every three bytes. For example, a
        ''' 300-byte result becomes 400 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ZbirneNar_CboDobavljacaNaNarudzbiResult As Byte()
        
        ''' <summary>
        ''' Leaves the result array Nothing until the serializer or the other constructor fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the array reference is stored and the bytes are not copied. Later changes to the
        ''' caller's array therefore show up in this response.
        ''' </summary>
        Public Sub New(ByVal ZbirneNar_CboDobavljacaNaNarudzbiResult As Byte())
            MyBase.New
            Me.ZbirneNar_CboDobavljacaNaNarudzbiResult = ZbirneNar_CboDobavljacaNaNarudzbiResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RM_KarticeRobe_Report", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RM_KarticeRobe_ReportRequest
        
        ''' <summary>
        ''' These members and their order are identical to RM_KarticeRobe_Report_SintRequest. Only
        ''' WrapperName tells the two messages apart on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' VS and iProizvodjacVrsta are Short, so only values from -32768 to 32767 fit.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public VS As Short
        
        ''' <summary>
        ''' Sent as a single String exactly as given. The client neither splits nor checks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public nizSkladista As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public nizGrupa As String
        
        ''' <summary>
        ''' OdDat and DoDat are value types, so an unset date goes out as Date.MinValue rather than
        ''' as an empty element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public OdDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public DoDat As Date
        
        ''' <summary>
        ''' As a Boolean it always goes out as true or false, and it is False after the
        ''' parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public WithDnevna As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public Jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public iProizvodjacVrsta As Short
        
        ''' <summary>
        ''' ProizvodjacSifra is a String and is sent even when iProizvodjacVrsta is 0. The client
        ''' keeps no link between the two.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public ProizvodjacSifra As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public VN As String
        
        ''' <summary>
        ''' sMessage and IsZip also appear in the response. The response values are separate fields
        ''' and can differ from what was sent here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Order 12 makes IsZip the last element of the request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public IsZip As Boolean
        
        ''' <summary>
        ''' The fields start at their defaults: every string is Nothing, both Shorts are 0, both
        ''' Booleans are False and both dates are Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The thirteen arguments follow the Order values 0 to 12. The two Short positions and the
        ''' two Date positions can be swapped without a compile error, which sends the wrong values.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal VS As Short, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal iProizvodjacVrsta As Short, ByVal ProizvodjacSifra As String, ByVal VN As String, ByVal sMessage As String, ByVal IsZip As Boolean)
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
            Me.sMessage = sMessage
            Me.IsZip = IsZip
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RM_KarticeRobe_ReportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RM_KarticeRobe_ReportResponse
        
        ''' <summary>
        ''' Read sMessage and IsZip from this response, not from the request, because they come back
        ''' as separate fields.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public RM_KarticeRobe_ReportResult As Byte()
        
        ''' <summary>
        ''' Orders 1 and 2 place sMessage and IsZip after the result bytes in the response wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IsZip As Boolean
        
        ''' <summary>
        ''' After this constructor, the result and sMessage are Nothing and IsZip is False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' As in the other responses, the byte array reference is stored without copying.
        ''' </summary>
        Public Sub New(ByVal RM_KarticeRobe_ReportResult As Byte(), ByVal sMessage As String, ByVal IsZip As Boolean)
            MyBase.New
            Me.RM_KarticeRobe_ReportResult = RM_KarticeRobe_ReportResult
            Me.sMessage = sMessage
            Me.IsZip = IsZip
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RM_KarticeRobe_Report_Sint", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RM_KarticeRobe_Report_SintRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public VS As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public nizSkladista As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public nizGrupa As String
        
        ''' <summary>
        ''' Like OdDat in RM_KarticeRobe_ReportRequest, this Date is a value type and cannot be sent
        ''' empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public OdDat As Date
        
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
        Public sMessage As String
        
        ''' <summary>
        ''' This IsZip and the IsZip in RM_KarticeRobe_Report_SintResponse are separate fields, and
        ''' setting one does not set the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public IsZip As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are in the same order as RM_KarticeRobe_ReportRequest, so calls written
        ''' for one fit the other unchanged.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal VS As Short, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal iProizvodjacVrsta As Short, ByVal ProizvodjacSifra As String, ByVal VN As String, ByVal sMessage As String, ByVal IsZip As Boolean)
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
            Me.sMessage = sMessage
            Me.IsZip = IsZip
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RM_KarticeRobe_Report_SintResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class RM_KarticeRobe_Report_SintResponse
        
        ''' <summary>
        ''' Uses the same base64 Byte array form as RM_KarticeRobe_ReportResult, but under the
        ''' element name RM_KarticeRobe_Report_SintResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public RM_KarticeRobe_Report_SintResult As Byte()
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public IsZip As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments into the fields in the same sequence as their Order values 0
        ''' to 2.
        ''' </summary>
        Public Sub New(ByVal RM_KarticeRobe_Report_SintResult As Byte(), ByVal sMessage As String, ByVal IsZip As Boolean)
            MyBase.New
            Me.RM_KarticeRobe_Report_SintResult = RM_KarticeRobe_Report_SintResult
            Me.sMessage = sMessage
            Me.IsZip = IsZip
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Fakture_ExportExcel_v1_v2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Fakture_ExportExcel_v1_v2Request
        
        ''' <summary>
        ''' Unlike the other contracts, naDan, ver, sMsg and isZip start in lower case. Element
        ''' names default to the field names and XML names are case-sensitive, so this exact
        ''' spelling must be kept.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Integer ids are always sent, so an unset ZagID or NaSkladistu goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ZagID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public NaSkladistu As Integer
        
        ''' <summary>
        ''' A value-type Date, so an unset naDan is sent as Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public naDan As Date
        
        ''' <summary>
        ''' A Short, so only version numbers from -32768 to 32767 fit.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public ver As Short
        
        ''' <summary>
        ''' Named sMsg rather than sMessage as in the report requests, so the body element is sMsg.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public sMsg As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public isZip As Boolean
        
        ''' <summary>
        ''' Leaves FirmaID and sMsg Nothing, ZagID, NaSkladistu and ver 0, isZip False and naDan
        ''' Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' ZagID and NaSkladistu are both Integer. Passing them in swapped positions compiles, but
        ''' sends the wrong values.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NaSkladistu As Integer, ByVal naDan As Date, ByVal ver As Short, ByVal sMsg As String, ByVal isZip As Boolean)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID = ZagID
            Me.NaSkladistu = NaSkladistu
            Me.naDan = naDan
            Me.ver = ver
            Me.sMsg = sMsg
            Me.isZip = isZip
        End Sub
    End Class
    
End Namespace
