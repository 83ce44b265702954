' Message contracts that shape the SOAP envelopes for several service operations. Each class maps
' onto one wrapped message, and its MessageContractAttribute sets the wrapper element name and
' namespace. Fields marked MessageHeaderAttribute travel in the SOAP header. Fields marked
' MessageBodyMemberAttribute are written inside the wrapper in ascending Order. Each class has an
' empty constructor for the serializer and a full constructor that copies every argument into the
' matching field, so a caller can either build a message in one call or fill the fields one by
' one. No class checks its input, so null references and default values pass straight through.
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CloudRM2
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoSnimiZagRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
Public Class RobnoSnimiZagRequest

        ''' <summary>
        ''' FirmaID is sent as a SOAP header rather than in the body, so it sits outside the
        ''' RobnoSnimiZagRequest wrapper element and has no body Order.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")> _
        Public FirmaID As String

        ''' <summary>
        ''' Body members are written in ascending Order starting at 0. Changing an Order value
        ''' changes the element sequence the other side expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public isNew As Boolean

        ''' <summary>
        ''' Tip is a Byte, so only 0 to 255 fit. The caller must narrow any larger number before it
        ''' reaches the constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)> _
        Public Tip As Byte

        ''' <summary>
        ''' clZag carries a whole classRMZag, whose own XmlElement Order values fix the sequence of
        ''' its child elements inside this body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)> _
        Public clZag As LineWin.CloudRM2.classRMZag

        ''' <summary>
        ''' The DataTable goes in the body at position 3. A null table is stored as given, because
        ''' neither constructor checks its arguments.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)> _
        Public xDT As System.Data.DataTable

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)> _
        Public sVaucer As String

        ''' <summary>
        ''' The parameterless constructor lets the serialization stack create an instance before
        ''' filling fields from an incoming message. Every field keeps its default (Nothing, False
        ''' or 0) until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The parameters have the same names as the fields and shadow them, so Me. is what sends
        ''' each value to the field rather than back to the parameter.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal Tip As Byte, ByVal clZag As LineWin.CloudRM2.classRMZag, ByVal xDT As System.Data.DataTable, ByVal sVaucer As String)
            MyBase.New()
            Me.FirmaID = FirmaID
            Me.isNew = isNew
            Me.Tip = Tip
            Me.clZag = clZag
            Me.xDT = xDT
            Me.sVaucer = sVaucer
        End Sub
    End Class
    ''' <summary>
    ''' The wrapper element is named RobnoSnimiResponse, and an incoming body is matched against
    ''' exactly that name and namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoSnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class RobnoSnimiResponse

        ''' <summary>
        ''' newID travels in the response header, while oldID and sOdgovor are body members, so a
        ''' reader has to look in both places to get all three values.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")> _
        Public newID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public oldID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)> _
        Public sOdgovor As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal newID As Integer, ByVal oldID As Integer, ByVal sOdgovor As String)
            MyBase.New()
            Me.newID = newID
            Me.oldID = oldID
            Me.sOdgovor = sOdgovor
        End Sub
    End Class
    ''' <summary>
    ''' This wrapper name has no Request suffix, and every member, FirmaID included, sits in the
    ''' body at Orders 0 to 4 with nothing in the header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
System.ServiceModel.MessageContractAttribute(WrapperName:="EMI_Predracuni_Stavke_Excel", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class EMI_Predracuni_Stavke_ExcelRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public FirmaID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)> _
        Public ZagID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)> _
        Public Sklad As Short

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)> _
        Public VS As Short

        ''' <summary>
        ''' The XmlElement attribute with DataType base64Binary tells XmlSerializer to write StaData
        ''' as base64 text. A null array is stored without any check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public StaData() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Sklad As Short, ByVal VS As Short, ByVal StaData() As Byte)
            MyBase.New()
            Me.FirmaID = FirmaID
            Me.ZagID = ZagID
            Me.Sklad = Sklad
            Me.VS = VS
            Me.StaData = StaData
        End Sub
    End Class
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
    System.ServiceModel.MessageContractAttribute(WrapperName:="EMI_Predracuni_Stavke_ExcelResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class EMI_Predracuni_Stavke_ExcelResponse

        ''' <summary>
        ''' Holds the operation's only body value, and the constructor stores it unchanged,
        ''' including Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public EMI_Predracuni_Stavke_ExcelResult As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal EMI_Predracuni_Stavke_ExcelResult As String)
            MyBase.New()
            Me.EMI_Predracuni_Stavke_ExcelResult = EMI_Predracuni_Stavke_ExcelResult
        End Sub
    End Class
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
System.ServiceModel.MessageContractAttribute(WrapperName:="SaveKorpuQuantum", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class SaveKorpuQuantumRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public FirmaID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)> _
        Public DS As System.Data.DataSet

        ''' <summary>
        ''' sErr appears in both this request and SaveKorpuQuantumResponse, so the same named value
        ''' is sent out and then read back at Order 1 of the response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)> _
        Public sErr As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal sErr As String)
            MyBase.New()
            Me.FirmaID = FirmaID
            Me.DS = DS
            Me.sErr = sErr
        End Sub
    End Class
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveKorpuQuantumResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class SaveKorpuQuantumResponse

        ''' <summary>
        ''' Both members are body elements, with the result at Order 0 and sErr at Order 1, and a
        ''' reader expects them in that sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public SaveKorpuQuantumResult As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)> _
        Public sErr As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal SaveKorpuQuantumResult As String, ByVal sErr As String)
            MyBase.New()
            Me.SaveKorpuQuantumResult = SaveKorpuQuantumResult
            Me.sErr = sErr
        End Sub
    End Class
    ''' <summary>
    ''' Carries two body members and no header: FirmaID at Order 0 and Skladiste, an Integer, at
    ''' Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
    System.ServiceModel.MessageContractAttribute(WrapperName:="PripremiUpdatePricesQuantum", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)> _
    Public Class PripremiUpdatePricesQuantumRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)> _
        Public FirmaID As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)> _
        Public Skladiste As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal FirmaID As String, ByVal Skladiste As Integer)
            MyBase.New()
            Me.FirmaID = FirmaID
            Me.Skladiste = Skladiste
        End Sub
    End Class

End Namespace
