' Defines the request and response bodies for one service call: the request carries FirmaID and
' sMessage, and the response returns a DataSet together with a sMessage string. Because IsWrapped
' is true, each message travels as a single wrapper element, named by WrapperName and namespaced
' by WrapperNamespace, whose child elements follow the Order given on each member.
Namespace CloudRealEstate
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Objekti_PopulateGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Objekti_PopulateGridRequest
        
        ''' <summary>
        ''' Order values 0 and 1 fix the element sequence inside the wrapper; the client and the
        ''' service must agree on it, so reordering the members changes the message format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance and assign
        ''' the public fields afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.sMessage = sMessage
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Objekti_PopulateGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Objekti_PopulateGridResponse
        
        ''' <summary>
        ''' The response also carries sMessage at Order 1, so a string comes back beside the DataSet
        ''' result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Objekti_PopulateGridResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Objekti_PopulateGridResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Objekti_PopulateGridResult = Objekti_PopulateGridResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
End Namespace
