' Message contracts for a streaming service. Each class maps its public fields either to SOAP
' headers or to members of one wrapped body element, so WCF can build and read exactly the message
' the service expects. Classes that carry a Stream keep it as their only body member, which
' streamed transfer requires, and put all their metadata into headers. Each class has a
' parameterless constructor for the serializer and a constructor that takes every field in
' declaration order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace CloudRefreshStream
    
    ''' <summary>
    ''' FirmaID travels as a header, while Dobav and Juzer go inside the wrapper element named by
    ''' WrapperName. IsWrapped places all body members under that one element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadDobavCijene", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DownloadDobavCijene
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Order fixes the position of each body element, so Dobav comes before Juzer on the wire.
        ''' Changing the numbers changes the message the service has to parse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Dobav As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Juzer As String
        
        ''' <summary>
        ''' The serializer uses this constructor when it reads an incoming message, and then sets
        ''' the fields directly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Dobav As String, ByVal Juzer As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Dobav = Dobav
            Me.Juzer = Juzer
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose body is only the file stream. DuzinaDobijena and ImeTabliceZaDownload arrive as
    ''' headers, so they can be read before the stream is consumed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoteFileInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoteFileInfo
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public DuzinaDobijena As Long
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public ImeTabliceZaDownload As String
        
        ''' <summary>
        ''' Nothing in this class reads or closes FileByteStream; whoever receives the instance owns
        ''' the stream and must read and dispose it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FileByteStream As System.IO.Stream
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DuzinaDobijena As Long, ByVal ImeTabliceZaDownload As String, ByVal FileByteStream As System.IO.Stream)
            MyBase.New
            Me.DuzinaDobijena = DuzinaDobijena
            Me.ImeTabliceZaDownload = ImeTabliceZaDownload
            Me.FileByteStream = FileByteStream
        End Sub
    End Class
    
    ''' <summary>
    ''' Request in which all metadata travels as headers, leaving ImeFajlaDownloadRequesta as the
    ''' only body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DownloadRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Datum As Date
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaGuid As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Lr1035 As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Lr1077 As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Lr253 As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Tip As Integer
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public UserName As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public clientCheckSum As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ImeFajlaDownloadRequesta As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns each argument to the field of the same name. Several neighbouring parameters are
        ''' Strings, so positional callers must keep this exact order, because swapped values still
        ''' compile.
        ''' </summary>
        Public Sub New(ByVal Datum As Date, ByVal FirmaGuid As String, ByVal Lr1035 As String, ByVal Lr1077 As String, ByVal Lr253 As String, ByVal Tip As Integer, ByVal UserName As String, ByVal clientCheckSum As String, ByVal ImeFajlaDownloadRequesta As String)
            MyBase.New
            Me.Datum = Datum
            Me.FirmaGuid = FirmaGuid
            Me.Lr1035 = Lr1035
            Me.Lr1077 = Lr1077
            Me.Lr253 = Lr253
            Me.Tip = Tip
            Me.UserName = UserName
            Me.clientCheckSum = clientCheckSum
            Me.ImeFajlaDownloadRequesta = ImeFajlaDownloadRequesta
        End Sub
    End Class
    
    ''' <summary>
    ''' FirmaID is a header, while Jezik and Profit form the body in that order. Profit is a Short.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StatistikaReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class StatistikaReq
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Profit As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Jezik As String, ByVal Profit As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Jezik = Jezik
            Me.Profit = Profit
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as RemoteFileInfo plus an sOdgovor header, so a text reply can be read without
    ''' touching the stream.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoteFileInfo2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RemoteFileInfo2
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public DuzinaDobijena As Long
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public ImeTabliceZaDownload As String
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public sOdgovor As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FileByteStream As System.IO.Stream
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DuzinaDobijena As Long, ByVal ImeTabliceZaDownload As String, ByVal sOdgovor As String, ByVal FileByteStream As System.IO.Stream)
            MyBase.New
            Me.DuzinaDobijena = DuzinaDobijena
            Me.ImeTabliceZaDownload = ImeTabliceZaDownload
            Me.sOdgovor = sOdgovor
            Me.FileByteStream = FileByteStream
        End Sub
    End Class
End Namespace
