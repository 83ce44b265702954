' Declares four wrapped message contracts exchanged with a service. The two requests carry FirmaID
' as a SOAP header and their other parameters as ordered body elements. The two responses carry
' their main payload, a byte array or a DataTable, as a header, and a flag or message text in the
' body. All wrappers and members use the tempuri namespace, and the WrapperName values must match
' the service exactly, including "PopulateZagRequeest" as spelled.
Namespace CloudRMServisi7
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PopulateZagRequeest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PopulateZagRequeest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Body members are written in Order 0 to 5: Godina, Konto, Mjesec, VD, Vrsta, Juzer; the
        ''' service reads them in that sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Godina As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Konto As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Mjesec As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public VD As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public Vrsta As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Juzer As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the same order as the body; the parameterless constructor leaves the
        ''' strings as Nothing and the Short members as 0.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoResponseByte", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoResponseByte
        
        ''' <summary>
        ''' When the XmlSerializer formats this header, the bytes travel as base64 text, so every 3
        ''' bytes become 4 characters; a 3-byte array is sent as a 4-character string.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/"),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Bajtovi() As Byte
        
        ''' <summary>
        ''' A flag returned next to the bytes in the body; nothing here reads or acts on it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public IsZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Odgovor As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Bajtovi() As Byte, ByVal IsZip As Boolean, ByVal Odgovor As String)
            MyBase.New
            Me.Bajtovi = Bajtovi
            Me.IsZip = IsZip
            Me.Odgovor = Odgovor
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PopulateStaRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PopulateStaRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' The only body member; FirmaID stays in the header as in the other request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ZagID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal ZagID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID = ZagID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoResponse
        
        ''' <summary>
        ''' The table comes back as a SOAP header, while only sMessage sits inside the RobnoResponse
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public retDT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal retDT As System.Data.DataTable, ByVal sMessage As String)
            MyBase.New
            Me.retDT = retDT
            Me.sMessage = sMessage
        End Sub
    End Class
End Namespace
