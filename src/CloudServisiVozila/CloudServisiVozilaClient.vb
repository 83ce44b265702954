' Client proxy for the vehicle-service WCF contract ICloudServisiVozila, built on ClientBase,
' which owns the channel and its open, faulted and closed state. Each contract method forwards its
' arguments unchanged to MyBase.Channel and returns the reply, so all data checking and storage
' happen on the service side. ByRef parameters are sent with the request and then overwritten with
' the values the reply carries. One overload packs loose arguments into a PrijenosniceRequest
' message object, sends it through the contract method, and unpacks the ServisiResponse. A
' constructor must pick the endpoint before any call, since every call goes through the channel
' that endpoint defines.
Option Strict On
Option Explicit On


Namespace CloudServisiVozila
    
    ''' <summary>
    ''' Implementing the same interface that ClientBase is typed on lets callers hold the proxy as
    ''' an ICloudServisiVozila. ClientBase is IDisposable and keeps one channel per instance; once
    ''' that channel faults, later calls on the same instance throw, so a new proxy is needed. No
    ''' method here catches anything, so service faults and transport errors reach the caller as
    ''' exceptions.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudServisiVozilaClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudServisiVozila.ICloudServisiVozila)
        Implements LineWin.CloudServisiVozila.ICloudServisiVozila
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration; ClientBase
        ''' throws if the configuration lists more than one endpoint for the contract, because it
        ''' cannot choose among them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element whose name matches endpointConfigurationName, which is
        ''' needed when the configuration holds several endpoints for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours still come from the named configuration entry, but the address
        ''' string given here replaces the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry identity and headers
        ''' along with the address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses no configuration at all; both binding and address come from code, so this is the
        ''' constructor to use when no config file is present.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Every contract method in this class passes FirmaID through unchanged as its first
        ''' argument; the only exception is the message-object overload, where FirmaID travels
        ''' inside the request.
        ''' </summary>
        Public Function Postavke_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Postavke_PopulateGrid
            Return MyBase.Channel.Postavke_PopulateGrid(FirmaID)
        End Function
        
        Public Function Postavke_Load(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Postavke_Load
            Return MyBase.Channel.Postavke_Load(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' SklVel, SklMal and SklStari are sent as Short, so any value a caller computes as Integer
        ''' must fit in the Short range or the conversion throws before the call is made.
        ''' </summary>
        Public Function Postavke_Snimi(ByVal FirmaID As String, ByVal SklVel As Short, ByVal SklMal As Short, ByVal SklStari As Short, ByVal ID As Integer) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Postavke_Snimi
            Return MyBase.Channel.Postavke_Snimi(FirmaID, SklVel, SklMal, SklStari, ID)
        End Function
        
        Public Function Postavke_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Postavke_Brisi
            Return MyBase.Channel.Postavke_Brisi(FirmaID, ID)
        End Function
        
        Public Function Normativi_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Normativi_PopulateGrid
            Return MyBase.Channel.Normativi_PopulateGrid(FirmaID)
        End Function
        
        Public Function Normativi_LoadStavke(ByVal FirmaID As String, ByVal Naziv As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Normativi_LoadStavke
            Return MyBase.Channel.Normativi_LoadStavke(FirmaID, Naziv)
        End Function
        
        ''' <summary>
        ''' The whole DSStavke DataSet is serialized into the request, so message size grows with
        ''' its row count and can hit the binding's size quota on large item lists.
        ''' </summary>
        Public Function Normativi_Snimi(ByVal FirmaID As String, ByVal Naziv As String, ByVal DSStavke As System.Data.DataSet) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Normativi_Snimi
            Return MyBase.Channel.Normativi_Snimi(FirmaID, Naziv, DSStavke)
        End Function
        
        Public Function Normativi_Brisi(ByVal FirmaID As String, ByVal Naziv As String) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Normativi_Brisi
            Return MyBase.Channel.Normativi_Brisi(FirmaID, Naziv)
        End Function
        
        Public Function Karoserija_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Karoserija_PopulateGrid
            Return MyBase.Channel.Karoserija_PopulateGrid(FirmaID)
        End Function
        
        Public Function Karoserija_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Karoserija_Brisi
            Return MyBase.Channel.Karoserija_Brisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' IsNew and ID travel together; the service decides from them whether to insert or update,
        ''' and the Integer it returns is handed back to the caller unchanged.
        ''' </summary>
        Public Function Karoserija_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Naziv As String, ByVal IsNew As Boolean) As Integer Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Karoserija_Snimi
            Return MyBase.Channel.Karoserija_Snimi(FirmaID, ID, Naziv, IsNew)
        End Function
        
        Public Function VrsteVozila_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.VrsteVozila_PopulateGrid
            Return MyBase.Channel.VrsteVozila_PopulateGrid(FirmaID)
        End Function
        
        Public Function VrsteVozila_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.VrsteVozila_Brisi
            Return MyBase.Channel.VrsteVozila_Brisi(FirmaID, ID)
        End Function
        
        Public Function VrsteVozila_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Naziv As String, ByVal IsNew As Boolean) As Integer Implements LineWin.CloudServisiVozila.ICloudServisiVozila.VrsteVozila_Snimi
            Return MyBase.Channel.VrsteVozila_Snimi(FirmaID, ID, Naziv, IsNew)
        End Function
        
        Public Function MarkeVozila_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.MarkeVozila_PopulateGrid
            Return MyBase.Channel.MarkeVozila_PopulateGrid(FirmaID)
        End Function
        
        ''' <summary>
        ''' Unlike the other grid loaders, this one returns raw bytes instead of a DataSet, so the
        ''' caller must turn the byte array back into rows itself.
        ''' </summary>
        Public Function Vozila_PopulateGrid(ByVal FirmaID As String) As Byte() Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Vozila_PopulateGrid
            Return MyBase.Channel.Vozila_PopulateGrid(FirmaID)
        End Function
        
        Public Function Vozila_PopulateGrid_Row(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Vozila_PopulateGrid_Row
            Return MyBase.Channel.Vozila_PopulateGrid_Row(FirmaID, ID)
        End Function
        
        Public Function Vozila_PopulateMarka(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Vozila_PopulateMarka
            Return MyBase.Channel.Vozila_PopulateMarka(FirmaID)
        End Function
        
        Public Function Vozila_PopulateOblik(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Vozila_PopulateOblik
            Return MyBase.Channel.Vozila_PopulateOblik(FirmaID)
        End Function
        
        Public Function Vozila_PopulateVrsta(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Vozila_PopulateVrsta
            Return MyBase.Channel.Vozila_PopulateVrsta(FirmaID)
        End Function
        
        Public Function Vozila_Load(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Vozila_Load
            Return MyBase.Channel.Vozila_Load(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Returns the service's Integer result, and sMessage is overwritten with whatever text the
        ''' reply carries, so a caller should read it after every call rather than rely on the value
        ''' it passed in.
        ''' </summary>
        Public Function Vozila_Snimi(ByVal FirmaID As String, ByVal ID_MinusJedanNovi As Integer, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Integer Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Vozila_Snimi
            Return MyBase.Channel.Vozila_Snimi(FirmaID, ID_MinusJedanNovi, DS, sMessage)
        End Function
        
        Public Function Vozila_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Vozila_Brisi
            Return MyBase.Channel.Vozila_Brisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' The three filter values are forwarded as given; the filtering itself is done by the
        ''' service.
        ''' </summary>
        Public Function Nalozi_PopulateGrid_Zag(ByVal FirmaID As String, ByVal VS As Short, ByVal StatusNaloga As Short, ByVal ObjekatID As Integer) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_PopulateGrid_Zag
            Return MyBase.Channel.Nalozi_PopulateGrid_Zag(FirmaID, VS, StatusNaloga, ObjekatID)
        End Function
        
        Public Function Nalozi_PopulateGrid_Sta(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_PopulateGrid_Sta
            Return MyBase.Channel.Nalozi_PopulateGrid_Sta(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' The number comes back as a String built on the service side from year, the VS value and
        ''' ObjekatID; nothing here reserves it, so two callers may receive the same value.
        ''' </summary>
        Public Function Nalozi_DajMiNoviBroj(ByVal FirmaID As String, ByVal Godina As Integer, ByVal VS As Integer, ByVal ObjekatID As Integer) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_DajMiNoviBroj
            Return MyBase.Channel.Nalozi_DajMiNoviBroj(FirmaID, Godina, VS, ObjekatID)
        End Function
        
        Public Function Nalozi_LoadZag(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_LoadZag
            Return MyBase.Channel.Nalozi_LoadZag(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' Looks the vehicle up by AutoID and fills all seven ByRef outputs from the reply;
        ''' rfZadnjiServis is a Date and so always holds a value, never Nothing.
        ''' </summary>
        Public Function Nalozi_GetVozilo(ByVal FirmaID As String, ByVal AutoID As Integer, ByRef rfVoziloOpis As String, ByRef rfKupacSifra As String, ByRef rfKupacNaziv As String, ByRef rfVozac As String, ByRef rfServisna As String, ByRef rfZadnjiServis As Date, ByRef rfNeuradjeno As String) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_GetVozilo
            Return MyBase.Channel.Nalozi_GetVozilo(FirmaID, AutoID, rfVoziloOpis, rfKupacSifra, rfKupacNaziv, rfVozac, rfServisna, rfZadnjiServis, rfNeuradjeno)
        End Function
        
        ''' <summary>
        ''' Fills the same seven outputs as Nalozi_GetVozilo but searches by the Tablica string, and
        ''' it returns an Integer rather than a String.
        ''' </summary>
        Public Function Nalozi_GetVoziloByTablica(ByVal FirmaID As String, ByVal Tablica As String, ByRef rfVoziloOpis As String, ByRef rfKupacSifra As String, ByRef rfKupacNaziv As String, ByRef rfVozac As String, ByRef rfServisna As String, ByRef rfZadnjiServis As Date, ByRef rfNeuradjeno As String) As Integer Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_GetVoziloByTablica
            Return MyBase.Channel.Nalozi_GetVoziloByTablica(FirmaID, Tablica, rfVoziloOpis, rfKupacSifra, rfKupacNaziv, rfVozac, rfServisna, rfZadnjiServis, rfNeuradjeno)
        End Function
        
        ''' <summary>
        ''' Sends the header DataSet together with ZagID and ObjekatID; the returned Integer comes
        ''' straight from the service.
        ''' </summary>
        Public Function Nalozi_SaveZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal ObjekatID As Integer) As Integer Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_SaveZag
            Return MyBase.Channel.Nalozi_SaveZag(FirmaID, ZagID, DS, ObjekatID)
        End Function
        
        Public Function Nalozi_SaveSta(ByVal FirmaID As String, ByVal StaID As Integer, ByVal DS As System.Data.DataSet) As Integer Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_SaveSta
            Return MyBase.Channel.Nalozi_SaveSta(FirmaID, StaID, DS)
        End Function
        
        Public Function Nalozi_BrisiZag(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_BrisiZag
            Return MyBase.Channel.Nalozi_BrisiZag(FirmaID, ZagID)
        End Function
        
        Public Function Nalozi_BrisiSta(ByVal FirmaID As String, ByVal StaID As Integer) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_BrisiSta
            Return MyBase.Channel.Nalozi_BrisiSta(FirmaID, StaID)
        End Function
        
        Public Function Nalozi_LoadSta(ByVal FirmaID As String, ByVal StaID As Integer) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_LoadSta
            Return MyBase.Channel.Nalozi_LoadSta(FirmaID, StaID)
        End Function
        
        Public Function MarkeVozila_Snimi(ByVal FirmaID As String, ByVal MarkaID As Integer, ByVal Naziv As String) As Integer Implements LineWin.CloudServisiVozila.ICloudServisiVozila.MarkeVozila_Snimi
            Return MyBase.Channel.MarkeVozila_Snimi(FirmaID, MarkaID, Naziv)
        End Function
        
        ''' <summary>
        ''' MarkaID is passed with the type so the service can attach the type to that make;
        ''' ModelVozila_Snimi takes a TipID in the same way, so a parent is saved before its child.
        ''' </summary>
        Public Function TipVozila_Snimi(ByVal FirmaID As String, ByVal MarkaID As Integer, ByVal TipID As Integer, ByVal Naziv As String) As Integer Implements LineWin.CloudServisiVozila.ICloudServisiVozila.TipVozila_Snimi
            Return MyBase.Channel.TipVozila_Snimi(FirmaID, MarkaID, TipID, Naziv)
        End Function
        
        Public Function ModelVozila_Snimi(ByVal FirmaID As String, ByVal TipID As Integer, ByVal ModelID As Integer, ByVal Naziv As String) As Integer Implements LineWin.CloudServisiVozila.ICloudServisiVozila.ModelVozila_Snimi
            Return MyBase.Channel.ModelVozila_Snimi(FirmaID, TipID, ModelID, Naziv)
        End Function
        
        Public Function MarkeVozila_Brisi(ByVal FirmaID As String, ByVal MarkaID As Integer) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.MarkeVozila_Brisi
            Return MyBase.Channel.MarkeVozila_Brisi(FirmaID, MarkaID)
        End Function
        
        Public Function TipVozila_Brisi(ByVal FirmaID As String, ByVal TipID As Integer) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.TipVozila_Brisi
            Return MyBase.Channel.TipVozila_Brisi(FirmaID, TipID)
        End Function
        
        Public Function ModelVozila_Brisi(ByVal FirmaID As String, ByVal ModelID As Integer) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.ModelVozila_Brisi
            Return MyBase.Channel.ModelVozila_Brisi(FirmaID, ModelID)
        End Function
        
        Public Function Nalozi_IzNormativa_PopulateGRID(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_IzNormativa_PopulateGRID
            Return MyBase.Channel.Nalozi_IzNormativa_PopulateGRID(FirmaID)
        End Function
        
        ''' <summary>
        ''' The SaBrisanjem flag is passed through as given; its effect depends entirely on the
        ''' service, and the String result is returned unchanged.
        ''' </summary>
        Public Function Nalozi_IzNormativa_Kreiraj(ByVal FirmaID As String, ByVal TemNaziv As String, ByVal ZagID As Integer, ByVal VS As Short, ByVal SaBrisanjem As Boolean) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_IzNormativa_Kreiraj
            Return MyBase.Channel.Nalozi_IzNormativa_Kreiraj(FirmaID, TemNaziv, ZagID, VS, SaBrisanjem)
        End Function
        
        Public Function Nalozi_IzPrijenosnica_PopulateGRID(ByVal FirmaID As String, ByVal VS As Short, ByVal ObjekatID As Integer) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_IzPrijenosnica_PopulateGRID
            Return MyBase.Channel.Nalozi_IzPrijenosnica_PopulateGRID(FirmaID, VS, ObjekatID)
        End Function
        
        Public Function Nalozi_IzPrijenosnica_Kreiraj(ByVal FirmaID As String, ByVal ZagIDPri As Integer, ByVal ZagIDRN As Integer, ByVal VS As Short, ByVal SaBrisanjem As Boolean) As String Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_IzPrijenosnica_Kreiraj
            Return MyBase.Channel.Nalozi_IzPrijenosnica_Kreiraj(FirmaID, ZagIDPri, ZagIDRN, VS, SaBrisanjem)
        End Function
        
        ''' <summary>
        ''' A Sub, so no result comes back; a failure is visible to the caller only as an exception
        ''' thrown from the channel call.
        ''' </summary>
        Public Sub Nalozi_Arhiviraj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal FazID As Integer) Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_Arhiviraj
            MyBase.Channel.Nalozi_Arhiviraj(FirmaID, ZagID, FazID)
        End Sub
        
        ''' <summary>
        ''' Besides the DataSet, the reply overwrites SkladVel, SkladMal and SkladRD, so the caller
        ''' receives three store values from the same call.
        ''' </summary>
        Public Function Report_RadniNalog(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Izdatnica_Nula_RN As Integer, ByVal Jezik As String, ByVal ObjekatID As Integer, ByRef SkladVel As Integer, ByRef SkladMal As Integer, ByRef SkladRD As Integer) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Report_RadniNalog
            Return MyBase.Channel.Report_RadniNalog(FirmaID, ZagID, Izdatnica_Nula_RN, Jezik, ObjekatID, SkladVel, SkladMal, SkladRD)
        End Function
        
        ''' <summary>
        ''' Its results come back only through VelSklad, MalSklad and RDSklad; ObjekatID is a ByVal
        ''' input placed after them, so argument order must be followed exactly.
        ''' </summary>
        Public Sub GetDefinicijeSkladista(ByVal FirmaID As String, ByRef VelSklad As Short, ByRef MalSklad As Short, ByRef RDSklad As Short, ByVal ObjekatID As Integer) Implements LineWin.CloudServisiVozila.ICloudServisiVozila.GetDefinicijeSkladista
            MyBase.Channel.GetDefinicijeSkladista(FirmaID, VelSklad, MalSklad, RDSklad, ObjekatID)
        End Sub
        
        ''' <summary>
        ''' OdDat and DoDat are passed through as given; nothing here checks that the start date
        ''' comes before the end date.
        ''' </summary>
        Public Function Report_PeriodicniIzvjestaj(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Integer, ByVal ObjekatID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Report_PeriodicniIzvjestaj
            Return MyBase.Channel.Report_PeriodicniIzvjestaj(FirmaID, OdDat, DoDat, Vrsta, ObjekatID, sMessage)
        End Function
        
        Public Function Report_KontrolniIzvjestaj(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Report_KontrolniIzvjestaj
            Return MyBase.Channel.Report_KontrolniIzvjestaj(FirmaID, sMessage)
        End Function
        
        Public Function Report_HistorijaVozila(ByVal FirmaID As String, ByVal AutoID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Report_HistorijaVozila
            Return MyBase.Channel.Report_HistorijaVozila(FirmaID, AutoID, Jezik, sMessage)
        End Function
        
        Public Function TUSReport(ByVal FirmaID As String, ByVal NaDan As Date, ByVal NaDanPre As Date, ByVal ObjekatID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.TUSReport
            Return MyBase.Channel.TUSReport(FirmaID, NaDan, NaDanPre, ObjekatID, sMessage)
        End Function
        
        Public Function SpisakUgradjenihDijelovaIzIstorije(ByVal FirmaID As String, ByVal brojSasije As String) As System.Data.DataSet Implements LineWin.CloudServisiVozila.ICloudServisiVozila.SpisakUgradjenihDijelovaIzIstorije
            Return MyBase.Channel.SpisakUgradjenihDijelovaIzIstorije(FirmaID, brojSasije)
        End Function
        
        ''' <summary>
        ''' Message-contract form of the operation: the request and response objects travel whole,
        ''' and the EditorBrowsable setting hides this overload from IntelliSense in favour of the
        ''' flat overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Prijenosnica_StavkeOdIstorijeVozila(ByVal request As LineWin.CloudServisiVozila.PrijenosniceRequest) As LineWin.CloudServisiVozila.ServisiResponse Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Prijenosnica_StavkeOdIstorijeVozila
            Return MyBase.Channel.Prijenosnica_StavkeOdIstorijeVozila(request)
        End Function
        
        ''' <summary>
        ''' Flat convenience overload with no Implements clause, so it is not part of the contract;
        ''' it exists only to build and unpack the message objects, and broj is marked Out, so
        ''' whatever value the caller passes in is ignored and replaced.
        ''' </summary>
        Public Function Prijenosnica_StavkeOdIstorijeVozila(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal NacinCijena As Short, ByVal DTPolazno As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef broj As Integer) As String
            Dim inValue As LineWin.CloudServisiVozila.PrijenosniceRequest = New LineWin.CloudServisiVozila.PrijenosniceRequest
            inValue.FirmaID = FirmaID
            inValue.ZagID1 = ZagID1
            inValue.ZagID2 = ZagID2
            inValue.SkladID1 = SkladID1
            inValue.SkladID2 = SkladID2
            inValue.VS1 = VS1
            inValue.VS2 = VS2
            inValue.Datum = Datum
            inValue.NacinCijena = NacinCijena
            inValue.DTPolazno = DTPolazno
            ' Casting Me to the contract interface sends the call to the message-object method
            ' above, which forwards inValue on the channel.
            Dim retVal As LineWin.CloudServisiVozila.ServisiResponse = CType(Me,LineWin.CloudServisiVozila.ICloudServisiVozila).Prijenosnica_StavkeOdIstorijeVozila(inValue)
            ' broj and the returned string are copied from the response; SMessgae is the response
            ' member name exactly as written.
            broj = retVal.broj
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Returns a Decimal value together with an sMessage filled from the reply, for one Sifra
        ''' at the given date.
        ''' </summary>
        Public Function Nalozi_Stanje(ByVal FirmaID As String, ByVal ObjekatID As Integer, ByVal Sifra As String, ByVal VS As Integer, ByVal Datum As Date, ByRef sMessage As String) As Decimal Implements LineWin.CloudServisiVozila.ICloudServisiVozila.Nalozi_Stanje
            Return MyBase.Channel.Nalozi_Stanje(FirmaID, ObjekatID, Sifra, VS, Datum, sMessage)
        End Function
    End Class
End Namespace
