' Declares the client-side WCF service contract for a remote service with three request-reply
' operations. Each operation appears once as a blocking call and once as a Begin/End pair that
' follows the IAsyncResult pattern. A caller uses either the blocking method, or Begin followed by
' the matching End with the IAsyncResult that Begin returned. A proxy or channel factory built
' from this interface turns each call into a SOAP message identified by its Action URI.
Option Strict On
Option Explicit On

Imports System.ServiceModel

Namespace CloudPrenos
    
    ''' <summary>
    ''' An endpoint in the application configuration must name its contract as
    ''' CloudPrenos.ICloudPrenos for WCF to bind it to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudPrenos.ICloudPrenos")>  _
    Public Interface ICloudPrenos
        
        ''' <summary>
        ''' The byte array and all flags travel in one request message. Because sMessage is ByRef,
        ''' its value is sent and the reply's value is written back alongside the returned string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudPrenos/PrenosElviLin", ReplyAction:="http://tempuri.org/ICloudPrenos/PrenosElviLinResponse")>  _
        Function PrenosElviLin(ByVal FirmaID As String, ByVal data() As Byte, ByVal isSif As Boolean, ByVal isGK As Boolean, ByVal isSS As Boolean, ByVal isArtikli As Boolean, ByVal Trunc As Short, ByVal isKrediti As Boolean, ByVal isPologPazara As Boolean, ByVal isKUFBalagajna As Boolean, ByVal PartnerBlagajna As String, ByVal isRobno As Boolean, ByVal isRobnoOstalo As Boolean, ByVal NacinRobno As Short, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' AsyncPattern with the same Action as PrenosElviLin makes this one wire operation with
        ''' PrenosElviLin, so the service cannot tell the two forms apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudPrenos/PrenosElviLin", ReplyAction:="http://tempuri.org/ICloudPrenos/PrenosElviLinResponse")>  _
        Function BeginPrenosElviLin(ByVal FirmaID As String, ByVal data() As Byte, ByVal isSif As Boolean, ByVal isGK As Boolean, ByVal isSS As Boolean, ByVal isArtikli As Boolean, ByVal Trunc As Short, ByVal isKrediti As Boolean, ByVal isPologPazara As Boolean, ByVal isKUFBalagajna As Boolean, ByVal PartnerBlagajna As String, ByVal isRobno As Boolean, ByVal isRobnoOstalo As Boolean, ByVal NacinRobno As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This carries no attribute because WCF pairs it with BeginPrenosElviLin by name. The
        ''' sMessage value returned by the service arrives here, not through Begin's ByRef argument.
        ''' </summary>
        Function EndPrenosElviLin(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes only a company ID and a token string, and returns the service's reply as a string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudPrenos/Garrelia_Popravke", ReplyAction:="http://tempuri.org/ICloudPrenos/Garrelia_PopravkeResponse")>  _
        Function Garrelia_Popravke(ByVal FirmaID As String, ByVal Token As String) As String
        
        ''' <summary>
        ''' Starts the call and returns immediately. The callback, if given, runs when the reply
        ''' arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudPrenos/Garrelia_Popravke", ReplyAction:="http://tempuri.org/ICloudPrenos/Garrelia_PopravkeResponse")>  _
        Function BeginGarrelia_Popravke(ByVal FirmaID As String, ByVal Token As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Blocks until the reply arrives if it has not yet. Faults from the call are thrown here
        ''' rather than from Begin.
        ''' </summary>
        Function EndGarrelia_Popravke(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Has the same shape as Garrelia_Popravke. The service tells the two apart only by their
        ''' different Action URIs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudPrenos/Alveria_Popravke", ReplyAction:="http://tempuri.org/ICloudPrenos/Alveria_PopravkeResponse")>  _
        Function Alveria_Popravke(ByVal FirmaID As String, ByVal Token As String) As String
        
        ''' <summary>
        ''' Works like BeginGarrelia_Popravke, but sends the Alveria_Popravke Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudPrenos/Alveria_Popravke", ReplyAction:="http://tempuri.org/ICloudPrenos/Alveria_PopravkeResponse")>  _
        Function BeginAlveria_Popravke(ByVal FirmaID As String, ByVal Token As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginAlveria_Popravke and yields that operation's string
        ''' reply.
        ''' </summary>
        Function EndAlveria_Popravke(ByVal result As System.IAsyncResult) As String
        
    End Interface
    
End Namespace
