' Declares a blocking-only client contract for a service whose operations each take a firm
' identifier plus month, year, record id or amount arguments. Unlike the other contracts, no
' operation here has a Begin/End pair, so every call waits for its reply. Results come back as
' Strings or DataSets, and the two PrenosUNavision calls also return a message through a ByRef
' sMsg. No state is kept between calls, so any sequence among them is set by the service.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


Namespace CloudValtatra
    
    ''' <summary>
    ''' The endpoint's contract entry must use this ConfigurationName, and the Action strings below
    ''' must match the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudValtatra.ICloudValtatra")>  _
    Public Interface ICloudValtatra
        
        ''' <summary>
        ''' zaMjesec and zaGodinu are plain Integers, so any range check on month and year happens
        ''' only on the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/PreuzmiRadnike", ReplyAction:="http://tempuri.org/ICloudValtatra/PreuzmiRadnikeResponse")>  _
        Function PreuzmiRadnike(ByVal FirmaID As String, ByVal zaMjesec As Integer, ByVal zaGodinu As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/PrenesiRadnike", ReplyAction:="http://tempuri.org/ICloudValtatra/PrenesiRadnikeResponse")>  _
        Function PrenesiRadnike(ByVal FirmaID As String) As String
        
        ''' <summary>
        ''' Prevoz and DnevniTO are Decimal, so they are sent as exact decimal values without
        ''' floating-point rounding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/Obracun", ReplyAction:="http://tempuri.org/ICloudValtatra/ObracunResponse")>  _
        Function Obracun(ByVal FirmaID As String, ByVal iID As Integer, ByVal Prevoz As Decimal, ByVal DnevniTO As Decimal) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/KreiranjeEvidencije", ReplyAction:="http://tempuri.org/ICloudValtatra/KreiranjeEvidencijeResponse")>  _
        Function KreiranjeEvidencije(ByVal FirmaID As String, ByVal iID As Integer) As String
        
        ''' <summary>
        ''' dataKonta is sent inline as a Byte(), bounded by the binding's quotas, and sMsg is
        ''' ByRef, so the reply overwrites the caller's variable along with the returned DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/PrenosUNavision", ReplyAction:="http://tempuri.org/ICloudValtatra/PrenosUNavisionResponse")>  _
        Function PrenosUNavision(ByVal FirmaID As String, ByVal iID As Integer, ByVal zaMjesec As Integer, ByVal zaGodinu As Integer, ByVal zaDio As Integer, ByVal dataKonta() As Byte, ByRef sMsg As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Shares its first five parameters with MjesecniIzvjestajPlata.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/KreirajPayRolReport", ReplyAction:="http://tempuri.org/ICloudValtatra/KreirajPayRolReportResponse")>  _
        Function KreirajPayRolReport(ByVal FirmaID As String, ByVal Mjesec As Short, ByVal Godina As Short, ByVal zagID As Integer, ByVal Kurs As Decimal) As System.Data.DataSet
        
        ''' <summary>
        ''' sMessage is ByVal, so it is only sent and no value comes back through it, unlike the
        ''' ByRef messages elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/MjesecniIzvjestajPlata", ReplyAction:="http://tempuri.org/ICloudValtatra/MjesecniIzvjestajPlataResponse")>  _
        Function MjesecniIzvjestajPlata(ByVal FirmaID As String, ByVal Mjesec As Short, ByVal Godina As Short, ByVal zagID As Integer, ByVal Kurs As Decimal, ByVal sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/ExcelProvjeraNAVpri", ReplyAction:="http://tempuri.org/ICloudValtatra/ExcelProvjeraNAVpriResponse")>  _
        Function ExcelProvjeraNAVpri(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/ExcelProvjeraNAV", ReplyAction:="http://tempuri.org/ICloudValtatra/ExcelProvjeraNAVResponse")>  _
        Function ExcelProvjeraNAV(ByVal FirmaID As String, ByVal zaMjesec As Integer, ByVal zaGodinu As Integer, ByVal zaDio As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' SpisakZaRBB, SpisakZaIntesu and SpisakZaUnicredit share the same signature, so only
        ''' their Action strings tell them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/SpisakZaRBB", ReplyAction:="http://tempuri.org/ICloudValtatra/SpisakZaRBBResponse")>  _
        Function SpisakZaRBB(ByVal FirmaID As String, ByVal zagID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/SpisakZaIntesu", ReplyAction:="http://tempuri.org/ICloudValtatra/SpisakZaIntesuResponse")>  _
        Function SpisakZaIntesu(ByVal FirmaID As String, ByVal zagID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/SpisakZaUnicredit", ReplyAction:="http://tempuri.org/ICloudValtatra/SpisakZaUnicreditResponse")>  _
        Function SpisakZaUnicredit(ByVal FirmaID As String, ByVal zagID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/PregledMISKljuceviTablice", ReplyAction:="http://tempuri.org/ICloudValtatra/PregledMISKljuceviTabliceResponse")>  _
        Function PregledMISKljuceviTablice(ByVal FirmaID As String, ByVal zaMjesec As Integer, ByVal zaGodinu As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Same arguments as PrenosUNavision but without dataKonta, and sMsg is still ByRef and is
        ''' overwritten from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudValtatra/PrenosUNavisionPrivremeno", ReplyAction:="http://tempuri.org/ICloudValtatra/PrenosUNavisionPrivremenoResponse")>  _
        Function PrenosUNavisionPrivremeno(ByVal FirmaID As String, ByVal iID As Integer, ByVal zaMjesec As Integer, ByVal zaGodinu As Integer, ByVal zaDio As Integer, ByRef sMsg As String) As System.Data.DataSet
    End Interface
   
End Namespace
