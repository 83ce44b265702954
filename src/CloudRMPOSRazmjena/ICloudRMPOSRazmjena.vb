' Declares the WCF contract for the CloudRMPOSRazmjena endpoint, with two operations that take
' plain parameters and DataSets instead of message types. Each is offered as a blocking call and
' as a Begin/End pair on the same action. One sends a DataSet and gets back a string plus a count
' through a ByRef integer; the other sends two values and receives a DataSet.
Option Strict On
Option Explicit On


Namespace CloudRMPOSRazmjena
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMPOSRazmjena.ICloudRMPOSRazmjena")>  _
    Public Interface ICloudRMPOSRazmjena
        
        ''' <summary>
        ''' XDS is serialized into the request, so the client's copy is not changed by the service.
        ''' The integer the service returns overwrites the caller's iRazmjenjeno, whose incoming
        ''' value is also sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMPOSRazmjena/RazmjenaPOSLokalniSQL", ReplyAction:="http://tempuri.org/ICloudRMPOSRazmjena/RazmjenaPOSLokalniSQLResponse")>  _
        Function RazmjenaPOSLokalniSQL(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByRef iRazmjenjeno As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMPOSRazmjena/RazmjenaPOSLokalniSQL", ReplyAction:="http://tempuri.org/ICloudRMPOSRazmjena/RazmjenaPOSLokalniSQLResponse")>  _
        Function BeginRazmjenaPOSLokalniSQL(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByRef iRazmjenjeno As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The updated iRazmjenjeno arrives here, ahead of the IAsyncResult, together with the
        ''' String result of the call started by BeginRazmjenaPOSLokalniSQL.
        ''' </summary>
        Function EndRazmjenaPOSLokalniSQL(ByRef iRazmjenjeno As Integer, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' FirmaID and RMZ_ID go as separate request elements, and the reply is a new DataSet
        ''' rebuilt on the client from its serialized schema and rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMPOSRazmjena/UcitajPOSRacun", ReplyAction:="http://tempuri.org/ICloudRMPOSRazmjena/UcitajPOSRacunResponse")>  _
        Function UcitajPOSRacun(ByVal FirmaID As String, ByVal RMZ_ID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMPOSRazmjena/UcitajPOSRacun", ReplyAction:="http://tempuri.org/ICloudRMPOSRazmjena/UcitajPOSRacunResponse")>  _
        Function BeginUcitajPOSRacun(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUcitajPOSRacun(ByVal result As System.IAsyncResult) As System.Data.DataSet
    End Interface
End Namespace
