' Exposes the payroll service operations to the application through a WCF client proxy. The client
' class derives from ClientBase and implements the service contract, so callers can use it
' directly or through the interface. Its constructors only choose how the endpoint is configured.
' Every operation passes its arguments straight to the base channel and returns whatever the
' channel returns. Operations fall into transfer calls that report back through a ByRef message
' string, and report or list calls that return a DataSet.
Namespace CloudValtatra
    
    ''' <summary>
    ''' Thin WCF client: every operation forwards its arguments unchanged and in the same order to
    ''' the channel. Argument order and types here must stay aligned with ICloudValtatra. There is no
    ''' validation or retry on this side, so transport and service failures reach the caller as
    ''' exceptions from the channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudValtatraClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudValtatra.ICloudValtatra)
        Implements LineWin.CloudValtatra.ICloudValtatra
        
        ''' <summary>
        ''' Uses the single endpoint configured for this contract in the application configuration;
        ''' ClientBase throws if none or more than one matches.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, useful when several endpoints exist
        ''' for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named configuration entry but replaces its address with
        ''' the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration file entry needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function PreuzmiRadnike(ByVal FirmaID As String, ByVal zaMjesec As Integer, ByVal zaGodinu As Integer) As String Implements LineWin.CloudValtatra.ICloudValtatra.PreuzmiRadnike
            ' Reading Channel opens the underlying channel on first use if it is not already open;
            ' month and year are not range-checked here.
            Return MyBase.Channel.PreuzmiRadnike(FirmaID, zaMjesec, zaGodinu)
        End Function
        
        Public Function PrenesiRadnike(ByVal FirmaID As String) As String Implements LineWin.CloudValtatra.ICloudValtatra.PrenesiRadnike
            Return MyBase.Channel.PrenesiRadnike(FirmaID)
        End Function
        
        Public Function Obracun(ByVal FirmaID As String, ByVal iID As Integer, ByVal Prevoz As Decimal, ByVal DnevniTO As Decimal) As String Implements LineWin.CloudValtatra.ICloudValtatra.Obracun
            ' Prevoz and DnevniTO are Decimal, so monetary amounts cross the wire without
            ' floating-point rounding.
            Return MyBase.Channel.Obracun(FirmaID, iID, Prevoz, DnevniTO)
        End Function
        
        Public Function KreiranjeEvidencije(ByVal FirmaID As String, ByVal iID As Integer) As String Implements LineWin.CloudValtatra.ICloudValtatra.KreiranjeEvidencije
            Return MyBase.Channel.KreiranjeEvidencije(FirmaID, iID)
        End Function
        
        ''' <summary>
        ''' sMsg is ByRef, so any text the service places in it is written back to the caller's
        ''' variable alongside the returned DataSet; dataKonta bytes are forwarded untouched.
        ''' </summary>
        Public Function PrenosUNavision(ByVal FirmaID As String, ByVal iID As Integer, ByVal zaMjesec As Integer, ByVal zaGodinu As Integer, ByVal zaDio As Integer, ByVal dataKonta() As Byte, ByRef sMsg As String) As System.Data.DataSet Implements LineWin.CloudValtatra.ICloudValtatra.PrenosUNavision
            Return MyBase.Channel.PrenosUNavision(FirmaID, iID, zaMjesec, zaGodinu, zaDio, dataKonta, sMsg)
        End Function
        
        ''' <summary>
        ''' Month and year are Short here, unlike the Integer parameters of the transfer calls, so
        ''' callers holding Integer values must convert them.
        ''' </summary>
        Public Function KreirajPayRolReport(ByVal FirmaID As String, ByVal Mjesec As Short, ByVal Godina As Short, ByVal zagID As Integer, ByVal Kurs As Decimal) As System.Data.DataSet Implements LineWin.CloudValtatra.ICloudValtatra.KreirajPayRolReport
            Return MyBase.Channel.KreirajPayRolReport(FirmaID, Mjesec, Godina, zagID, Kurs)
        End Function
        
        Public Function MjesecniIzvjestajPlata(ByVal FirmaID As String, ByVal Mjesec As Short, ByVal Godina As Short, ByVal zagID As Integer, ByVal Kurs As Decimal, ByVal sMessage As String) As System.Data.DataSet Implements LineWin.CloudValtatra.ICloudValtatra.MjesecniIzvjestajPlata
            ' sMessage is passed ByVal, unlike sMsg in the transfer calls, so it only carries text
            ' to the service and returns nothing to the caller.
            Return MyBase.Channel.MjesecniIzvjestajPlata(FirmaID, Mjesec, Godina, zagID, Kurs, sMessage)
        End Function
        
        Public Function ExcelProvjeraNAVpri(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudValtatra.ICloudValtatra.ExcelProvjeraNAVpri
            Return MyBase.Channel.ExcelProvjeraNAVpri(FirmaID)
        End Function
        
        Public Function ExcelProvjeraNAV(ByVal FirmaID As String, ByVal zaMjesec As Integer, ByVal zaGodinu As Integer, ByVal zaDio As Integer) As System.Data.DataSet Implements LineWin.CloudValtatra.ICloudValtatra.ExcelProvjeraNAV
            ' zaDio accompanies month and year as an extra selector, matching the same three
            ' arguments taken by PrenosUNavision.
            Return MyBase.Channel.ExcelProvjeraNAV(FirmaID, zaMjesec, zaGodinu, zaDio)
        End Function
        
        Public Function SpisakZaRBB(ByVal FirmaID As String, ByVal zagID As Integer) As System.Data.DataSet Implements LineWin.CloudValtatra.ICloudValtatra.SpisakZaRBB
            ' The three list calls that follow share the same signature of company and header id
            ' and differ only in the service operation they reach.
            Return MyBase.Channel.SpisakZaRBB(FirmaID, zagID)
        End Function
        
        Public Function SpisakZaIntesu(ByVal FirmaID As String, ByVal zagID As Integer) As System.Data.DataSet Implements LineWin.CloudValtatra.ICloudValtatra.SpisakZaIntesu
            Return MyBase.Channel.SpisakZaIntesu(FirmaID, zagID)
        End Function
        
        Public Function SpisakZaUnicredit(ByVal FirmaID As String, ByVal zagID As Integer) As System.Data.DataSet Implements LineWin.CloudValtatra.ICloudValtatra.SpisakZaUnicredit
            Return MyBase.Channel.SpisakZaUnicredit(FirmaID, zagID)
        End Function
        
        Public Function PregledMISKljuceviTablice(ByVal FirmaID As String, ByVal zaMjesec As Integer, ByVal zaGodinu As Integer) As System.Data.DataSet Implements LineWin.CloudValtatra.ICloudValtatra.PregledMISKljuceviTablice
            Return MyBase.Channel.PregledMISKljuceviTablice(FirmaID, zaMjesec, zaGodinu)
        End Function
        
        Public Function PrenosUNavisionPrivremeno(ByVal FirmaID As String, ByVal iID As Integer, ByVal zaMjesec As Integer, ByVal zaGodinu As Integer, ByVal zaDio As Integer, ByRef sMsg As String) As System.Data.DataSet Implements LineWin.CloudValtatra.ICloudValtatra.PrenosUNavisionPrivremeno
            ' Same arguments as PrenosUNavision minus the byte array, and it likewise returns a
            ' message through ByRef sMsg.
            Return MyBase.Channel.PrenosUNavisionPrivremeno(FirmaID, iID, zaMjesec, zaGodinu, zaDio, sMsg)
        End Function
    End Class
End Namespace
