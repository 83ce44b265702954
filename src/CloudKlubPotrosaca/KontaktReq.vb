' Defines a request message that carries FirmaID as a SOAP header and rowKontakt and isNew as
' parts of one wrapped body. The Order values fix the body sequence, so rowKontakt is always
' serialized before isNew.
Namespace CloudKlubPotrosaca
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="KontaktReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class KontaktReq
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public rowKontakt As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public isNew As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments onto the public fields; the parameterless constructor leaves
        ''' them unset.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal rowKontakt As System.Data.DataTable, ByVal isNew As Boolean)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.rowKontakt = rowKontakt
            Me.isNew = isNew
        End Sub
    End Class
End Namespace
