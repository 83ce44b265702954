' Defines the two wrapped messages for the Faktura_UF_Elsavan operation. The request carries
' FirmaID, a byte payload and sMsg. The response returns a Boolean result and sMsg again, so sMsg
' makes a round trip through both messages.
Namespace CloudRMServisi5

    ''' <summary>
    ''' Request message for Faktura_UF_Elsavan. The wrapper name, the namespace and each member's
    ''' Order fix the element names and sequence the service matches on. Renaming a field or
    ''' changing an Order breaks the exchange.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Faktura_UF_Elsavan", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class Faktura_UF_ElsavanRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String

        ''' <summary>
        ''' When the XmlSerializer handles this message, the base64Binary data type writes the byte
        ''' array as base64 text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public data() As Byte

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMsg As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fills all three body members in one step. The parameterless constructor leaves them
        ''' unset for the serializer to populate.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal data() As Byte, ByVal sMsg As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.data = data
            Me.sMsg = sMsg
        End Sub
    End Class

    ''' <summary>
    ''' Reply message: the Boolean result is at Order 0 and sMsg at Order 1, so the element sequence
    ''' must match what the service sends.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Faktura_UF_ElsavanResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
    Public Class Faktura_UF_ElsavanResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Faktura_UF_ElsavanResult As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMsg As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Faktura_UF_ElsavanResult As Boolean, ByVal sMsg As String)
            MyBase.New
            Me.Faktura_UF_ElsavanResult = Faktura_UF_ElsavanResult
            Me.sMsg = sMsg
        End Sub
    End Class
End Namespace
