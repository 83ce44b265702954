' Request message type in which FirmaID travels as a SOAP header, while ZagID, Skladiste and
' Datum_NaDan form the wrapped ServisiRequestSaDatum body in that order.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace CloudRMServisi3
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiRequestSaDatum", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiRequestSaDatum
        
        ''' <summary>
        ''' Sent in the message header, outside the body wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Order sets the body position: ZagID first, then Skladiste, then Datum_NaDan.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ZagID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Skladiste As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Datum_NaDan As Date
        
        ''' <summary>
        ''' Leaves ZagID and Skladiste at 0, FirmaID at Nothing and Datum_NaDan at Date.MinValue.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID = ZagID
            Me.Skladiste = Skladiste
            Me.Datum_NaDan = Datum_NaDan
        End Sub
    End Class
    
End Namespace
