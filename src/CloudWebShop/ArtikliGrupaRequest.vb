' Declares ArtikliGrupaRequest as a wrapped request message contract. FirmaID is sent as a SOAP
' header, while Puni_Naziv and Tip form the body in that order.
Option Strict On
Option Explicit On


Namespace CloudWebShop
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ArtikliGrupaRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ArtikliGrupaRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Puni_Naziv As String
        
        ''' <summary>
        ''' Order:=1 puts Tip after Puni_Naziv in the body, so swapping the orders changes the
        ''' element sequence on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Tip As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all three members, so the request is complete without setting any fields
        ''' afterwards.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Puni_Naziv As String, ByVal Tip As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Puni_Naziv = Puni_Naziv
            Me.Tip = Tip
        End Sub
    End Class
End Namespace
