' Message contract classes for one service operation. The request carries FirmaID as a SOAP header
' plus seven body members, and the response carries only sMessage, also as a header. Both use
' wrapped bodies, so the body members are nested under the WrapperName element in the given
' namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel

Namespace CloudRealEstate
    
    ''' <summary>
    ''' The wire element is the WrapperName as written, not the class name. Renaming the class
    ''' leaves messages unchanged, but editing WrapperName changes what the service must accept.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UskladjivanjeTroskovaRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UskladjivanjeTroskovaRequest
        
        ''' <summary>
        ''' Travels as a header outside the wrapped body, so it takes no part in the body ordering.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Body members are written in Order 0 to 6. A new member needs an unused Order value,
        ''' placed where the service expects it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public OdDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public DoDat As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public ObjekatID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public Cijena As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public Skladiste As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Jezik As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public DTNP As System.Data.DataTable
        
        ''' <summary>
        ''' Leaves the strings and DTNP as Nothing, both dates at Date.MinValue and Cijena at zero.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal ObjekatID As String, ByVal Cijena As Decimal, ByVal Skladiste As String, ByVal Jezik As String, ByVal DTNP As System.Data.DataTable)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.OdDat = OdDat
            Me.DoDat = DoDat
            Me.ObjekatID = ObjekatID
            Me.Cijena = Cijena
            Me.Skladiste = Skladiste
            Me.Jezik = Jezik
            Me.DTNP = DTNP
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UskladjivanjeTroskovResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UskladjivanjeTroskovResponse
        
        ''' <summary>
        ''' The response body is empty, so this header is the only value returned.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sMessage As String)
            MyBase.New
            Me.sMessage = sMessage
        End Sub
    End Class
    
End Namespace
