' Declares two message contracts. In the request, FirmaID travels in a SOAP header while the
' remaining fields form an ordered body. The response carries a header string and one integer body
' value. Each type has an empty constructor and one that sets every field, and serialization works
' on the public fields directly.
Namespace CloudServisiVozila
    
    ''' <summary>
    ''' IsWrapped places the body fields inside one wrapper element named PrijenosniceRequest, so
    ''' the service must expect that element name and namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PrijenosniceRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PrijenosniceRequest
        
        ''' <summary>
        ''' As a header member, this value is sent outside the body and takes no part in the body
        ''' order below.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Order values 0 to 8 fix the sequence of body elements. Changing any of them changes the
        ''' layout the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ZagID1 As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ZagID2 As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public SkladID1 As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public SkladID2 As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public VS1 As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public VS2 As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public Datum As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public NacinCijena As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public DTPolazno As System.Data.DataTable
        
        ''' <summary>
        ''' The empty constructor leaves each field at its default, Nothing or 0, for code that
        ''' assigns fields one at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal NacinCijena As Short, ByVal DTPolazno As System.Data.DataTable)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID1 = ZagID1
            Me.ZagID2 = ZagID2
            Me.SkladID1 = SkladID1
            Me.SkladID2 = SkladID2
            Me.VS1 = VS1
            Me.VS2 = VS2
            Me.Datum = Datum
            Me.NacinCijena = NacinCijena
            Me.DTPolazno = DTPolazno
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiResponse
        
        ''' <summary>
        ''' This is read from the reply's header, not its body. Without an explicit name, the
        ''' element name comes from the field name, so the spelling must stay as it stands.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public SMessgae As String
        
        ''' <summary>
        ''' This is the only body member of the response, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public broj As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SMessgae As String, ByVal broj As Integer)
            MyBase.New
            Me.SMessgae = SMessgae
            Me.broj = broj
        End Sub
    End Class
End Namespace
