' Client-side proxy for the ICloudReal service contract. Each contract operation is a method that
' passes its arguments, in the same order, to the channel that ClientBase creates and returns
' whatever the service replies, with no local checks, caching or conversion. The constructors only
' decide which endpoint, binding and address that channel uses. ByRef sMessage parameters are
' filled from the reply, so the caller's variable is replaced after the call returns. One
' operation uses a message contract, and a second overload of it packs plain arguments into the
' request object and returns a single field of the response.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace CloudRealEstate
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these one-line forwarding bodies, so
    ''' breakpoints only help in the calling code or the service. Inheriting ClientBase(Of
    ''' ICloudReal) supplies the Channel property that every method uses. Implementing ICloudReal
    ''' lets an instance be passed wherever the contract type is expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRealClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRealEstate.ICloudReal)
        Implements LineWin.CloudRealEstate.ICloudReal
        
        ''' <summary>
        ''' Reads the endpoint for the ICloudReal contract from the application configuration file,
        ''' so that file must define one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint by name, so the string must match an endpoint entry in the
        ''' configuration file.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named configured endpoint's binding and behaviours but replaces its address
        ''' with this string, which is parsed as a URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except that the address is already an EndpointAddress,
        ''' which can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, so no configuration entry is read; the binding and
        ''' address must match what the service exposes.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Every operation method follows this shape: Channel sends the request and blocks until
        ''' the reply arrives, then the returned DataSet and the reply's sMessage value reach the
        ''' caller. Transport failures and service faults are thrown as exceptions from this call;
        ''' sMessage only carries what a completed reply contains.
        ''' </summary>
        Public Function Objekti_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Objekti_PopulateGrid
            Return MyBase.Channel.Objekti_PopulateGrid(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' The whole DataSet and isNew are serialized and sent as they are, and the proxy inspects
        ''' neither. Unlike PP_Snimi there is no sMessage, so the returned String is the only reply.
        ''' </summary>
        Public Function Objekti_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean) As String Implements LineWin.CloudRealEstate.ICloudReal.Objekti_Snimi
            Return MyBase.Channel.Objekti_Snimi(Firma, DS, isNew)
        End Function
        
        ''' <summary>
        ''' Identifies the row by the String SIFRA, while the other Brisi methods here take an
        ''' Integer ID.
        ''' </summary>
        Public Function Objekti_Brisi(ByVal Firma As String, ByVal SIFRA As String) As String Implements LineWin.CloudRealEstate.ICloudReal.Objekti_Brisi
            Return MyBase.Channel.Objekti_Brisi(Firma, SIFRA)
        End Function
        
        ''' <summary>
        ''' ObjekatID is a String here, whereas PP_LoadFields, PP_Snimi and PP_Brisi address single
        ''' rows by an Integer ID.
        ''' </summary>
        Public Function PP_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.PP_PopulateGrid
            Return MyBase.Channel.PP_PopulateGrid(FirmaID, ObjekatID, sMessage)
        End Function
        
        Public Function PP_LoadFields(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.PP_LoadFields
            Return MyBase.Channel.PP_LoadFields(FirmaID, ID, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns an Integer and also fills sMessage, so callers have to read both results.
        ''' </summary>
        Public Function PP_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements LineWin.CloudRealEstate.ICloudReal.PP_Snimi
            Return MyBase.Channel.PP_Snimi(Firma, DS, isNew, sMessage)
        End Function
        
        Public Function PP_Brisi(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudRealEstate.ICloudReal.PP_Brisi
            Return MyBase.Channel.PP_Brisi(Firma, ID)
        End Function
        
        Public Function VrstaIzvedbe_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.VrstaIzvedbe_PopulateGrid
            Return MyBase.Channel.VrstaIzvedbe_PopulateGrid(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Has the same signature as VrstaIzvedbe_PopulateGrid; only the operation sent to the
        ''' service differs, so mixing the two up still compiles.
        ''' </summary>
        Public Function VrstaDjelatnosti_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.VrstaDjelatnosti_PopulateGrid
            Return MyBase.Channel.VrstaDjelatnosti_PopulateGrid(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' VrstaIzvedbe_Snimi and VrstaDjelatnosti_Snimi return an Integer and, unlike PP_Snimi,
        ''' take no sMessage.
        ''' </summary>
        Public Function VrstaIzvedbe_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean) As Integer Implements LineWin.CloudRealEstate.ICloudReal.VrstaIzvedbe_Snimi
            Return MyBase.Channel.VrstaIzvedbe_Snimi(Firma, DS, isNew)
        End Function
        
        Public Function VrstaDjelatnosti_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean) As Integer Implements LineWin.CloudRealEstate.ICloudReal.VrstaDjelatnosti_Snimi
            Return MyBase.Channel.VrstaDjelatnosti_Snimi(Firma, DS, isNew)
        End Function
        
        Public Function VrstaIzvedbe_Brisi(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudRealEstate.ICloudReal.VrstaIzvedbe_Brisi
            Return MyBase.Channel.VrstaIzvedbe_Brisi(Firma, ID)
        End Function
        
        Public Function VrstaDjelatnosti_Brisi(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudRealEstate.ICloudReal.VrstaDjelatnosti_Brisi
            Return MyBase.Channel.VrstaDjelatnosti_Brisi(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Lists rows by the String ObjekatID, while the _Prostori, _Ostale and _Eurostat variants
        ''' and Ugovori_Load take an Integer UgovorID. In each of them Jezik is forwarded unchanged.
        ''' </summary>
        Public Function Ugovori_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_PopulateGrid
            Return MyBase.Channel.Ugovori_PopulateGrid(FirmaID, ObjekatID, Jezik, sMessage)
        End Function
        
        Public Function Ugovori_PopulateGrid_Prostori(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_PopulateGrid_Prostori
            Return MyBase.Channel.Ugovori_PopulateGrid_Prostori(FirmaID, UgovorID, Jezik, sMessage)
        End Function
        
        Public Function Ugovori_PopulateGrid_Ostale(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_PopulateGrid_Ostale
            Return MyBase.Channel.Ugovori_PopulateGrid_Ostale(FirmaID, UgovorID, Jezik, sMessage)
        End Function
        
        Public Function Ugovori_Load(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Load
            Return MyBase.Channel.Ugovori_Load(FirmaID, UgovorID, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' Loads one row by UPP_ID and, unlike the neighbouring Load methods, sends no Jezik.
        ''' </summary>
        Public Function Ugovori_Load_Prostori(ByVal FirmaID As String, ByVal UPP_ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Load_Prostori
            Return MyBase.Channel.Ugovori_Load_Prostori(FirmaID, UPP_ID, sMessage)
        End Function
        
        Public Function Ugovori_Load_Ostale(ByVal FirmaID As String, ByVal OU_ID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Load_Ostale
            Return MyBase.Channel.Ugovori_Load_Ostale(FirmaID, OU_ID, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' The Ugovori Brisi methods return only a String, while the Ugovori Snimi methods below
        ''' return an Integer and also fill sMessage.
        ''' </summary>
        Public Function Ugovori_Brisi(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Brisi
            Return MyBase.Channel.Ugovori_Brisi(Firma, ID)
        End Function
        
        Public Function Ugovori_Brisi_Prostori(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Brisi_Prostori
            Return MyBase.Channel.Ugovori_Brisi_Prostori(Firma, ID)
        End Function
        
        Public Function Ugovori_Brisi_Ostale(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Brisi_Ostale
            Return MyBase.Channel.Ugovori_Brisi_Ostale(Firma, ID)
        End Function
        
        Public Function Ugovori_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Snimi
            Return MyBase.Channel.Ugovori_Snimi(Firma, DS, isNew, sMessage)
        End Function
        
        Public Function Ugovori_Snimi_Poslovni(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Snimi_Poslovni
            Return MyBase.Channel.Ugovori_Snimi_Poslovni(Firma, DS, isNew, sMessage)
        End Function
        
        Public Function Ugovori_Snimi_Ostale(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Snimi_Ostale
            Return MyBase.Channel.Ugovori_Snimi_Ostale(Firma, DS, isNew, sMessage)
        End Function
        
        ''' <summary>
        ''' Statistika_Kup and Statistika_Dob share one signature and differ only in the operation
        ''' invoked.
        ''' </summary>
        Public Function Statistika_Kup(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Statistika_Kup
            Return MyBase.Channel.Statistika_Kup(FirmaID, Jezik, sMessage)
        End Function
        
        Public Function Statistika_Dob(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Statistika_Dob
            Return MyBase.Channel.Statistika_Dob(FirmaID, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' Takes Jezik before Brojilo, while IndividualnaPotrosnja_Info takes Brojilo before Jezik.
        ''' Both are Strings, so swapped positional arguments still compile.
        ''' </summary>
        Public Function IndividualnaPotrosnja_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipPotrosnje As Integer, ByVal Jezik As String, ByVal Brojilo As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.IndividualnaPotrosnja_PopulateGrid
            Return MyBase.Channel.IndividualnaPotrosnja_PopulateGrid(FirmaID, ObjekatID, TipPotrosnje, Jezik, Brojilo, sMessage)
        End Function
        
        Public Function IndividualnaPotrosnja_PopulateGridBrojila(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipTrosenja As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.IndividualnaPotrosnja_PopulateGridBrojila
            Return MyBase.Channel.IndividualnaPotrosnja_PopulateGridBrojila(FirmaID, ObjekatID, TipTrosenja, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' TipTroska, Mjesec, Godina and VrstaUsluge are Short. Under Option Strict Off, an Integer
        ''' argument outside -32768 to 32767 throws OverflowException during the implicit
        ''' conversion, before anything is sent. The result comes back only as a String, with no
        ''' sMessage.
        ''' </summary>
        Public Function IndividualnaPotrosnja_Novi(ByVal FirmaID As String, ByVal TipTroska As Short, ByVal Mjesec As Short, ByVal Godina As Short, ByVal ObjekatID As String, ByVal Jezik As String, ByVal UslugaID As String, ByVal VrstaUsluge As Short) As String Implements LineWin.CloudRealEstate.ICloudReal.IndividualnaPotrosnja_Novi
            Return MyBase.Channel.IndividualnaPotrosnja_Novi(FirmaID, TipTroska, Mjesec, Godina, ObjekatID, Jezik, UslugaID, VrstaUsluge)
        End Function
        
        Public Function IndividualnaPotrosnja_Brisi(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudRealEstate.ICloudReal.IndividualnaPotrosnja_Brisi
            Return MyBase.Channel.IndividualnaPotrosnja_Brisi(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Sends only the company string and the DataSet, with no isNew flag and no sMessage.
        ''' </summary>
        Public Function IndividualnaPotrosnja_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudRealEstate.ICloudReal.IndividualnaPotrosnja_Snimi
            Return MyBase.Channel.IndividualnaPotrosnja_Snimi(Firma, DS)
        End Function
        
        Public Function Cijene_Load(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Cijene_Load
            Return MyBase.Channel.Cijene_Load(FirmaID, ID, sMessage)
        End Function
        
        Public Function Cijene_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements LineWin.CloudRealEstate.ICloudReal.Cijene_Snimi
            Return MyBase.Channel.Cijene_Snimi(Firma, DS, isNew, sMessage)
        End Function
        
        ''' <summary>
        ''' Takes the same filter set as IndividualnaPotrosnja_PopulateGridBrojila: String
        ''' ObjekatID, Integer TipTrosenja and Jezik, in that order.
        ''' </summary>
        Public Function Cijene_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipTrosenja As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Cijene_PopulateGrid
            Return MyBase.Channel.Cijene_PopulateGrid(FirmaID, ObjekatID, TipTrosenja, Jezik, sMessage)
        End Function
        
        Public Function Cijene_Brisi(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudRealEstate.ICloudReal.Cijene_Brisi
            Return MyBase.Channel.Cijene_Brisi(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Eleven arguments are passed positionally in the order the contract declares. Sklad,
        ''' Mjesec, Godina and VS are Short, Datum is a Date, and PrethodniMjesecZaIP is a Boolean
        ''' that is forwarded without interpretation.
        ''' </summary>
        Public Function AutoFakture_Calculate(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Sklad As Short, ByVal Mjesec As Short, ByVal Godina As Short, ByVal Datum As Date, ByVal VS As Short, ByVal Jezik As String, ByVal UkljuciKojuVrstuUsluga As String, ByVal PrethodniMjesecZaIP As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.AutoFakture_Calculate
            Return MyBase.Channel.AutoFakture_Calculate(FirmaID, ObjekatID, Sklad, Mjesec, Godina, Datum, VS, Jezik, UkljuciKojuVrstuUsluga, PrethodniMjesecZaIP, sMessage)
        End Function
        
        ''' <summary>
        ''' Takes two DataSets, DSNP before Jezik and DS just before sMessage. Both have the same
        ''' type, so their order must be kept by callers. The result is a String plus sMessage.
        ''' </summary>
        Public Function AutoFakture_Kreiraj(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Sklad As Short, ByVal Mjesec As Short, ByVal Godina As Short, ByVal Datum As Date, ByVal VS As Short, ByVal DSNP As System.Data.DataSet, ByVal Jezik As String, ByVal UkljuciKojuVrstuUsluga As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As String Implements LineWin.CloudRealEstate.ICloudReal.AutoFakture_Kreiraj
            Return MyBase.Channel.AutoFakture_Kreiraj(FirmaID, ObjekatID, Sklad, Mjesec, Godina, Datum, VS, DSNP, Jezik, UkljuciKojuVrstuUsluga, DS, sMessage)
        End Function
        
        Public Function Excel_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Excel_PopulateGrid
            Return MyBase.Channel.Excel_PopulateGrid(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Unlike the other grid methods, this returns a Byte array. Nothing here converts the
        ''' bytes into a DataSet, so the caller has to interpret them.
        ''' </summary>
        Public Function Statistika_PopulateGrid(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudRealEstate.ICloudReal.Statistika_PopulateGrid
            Return MyBase.Channel.Statistika_PopulateGrid(FirmaID, Jezik, sMessage)
        End Function
        
        Public Function Ugovori_PopulateGrid_Eurostat(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_PopulateGrid_Eurostat
            Return MyBase.Channel.Ugovori_PopulateGrid_Eurostat(FirmaID, UgovorID, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' The spelling EuroStat here and in EuroStat_Snimi differs from Eurostat elsewhere. These
        ''' spellings are part of the contract member names in the Implements clauses and must stay
        ''' as written.
        ''' </summary>
        Public Function Ugovori_Snimi_EuroStat(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Snimi_EuroStat
            Return MyBase.Channel.Ugovori_Snimi_EuroStat(Firma, DS, isNew, sMessage)
        End Function
        
        Public Function Ugovori_Brisi_Eurostat(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Brisi_Eurostat
            Return MyBase.Channel.Ugovori_Brisi_Eurostat(Firma, ID)
        End Function
        
        Public Function Eurostat_PopulateUgovori(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Eurostat_PopulateUgovori
            Return MyBase.Channel.Eurostat_PopulateUgovori(FirmaID, Jezik, sMessage)
        End Function
        
        Public Function Eurostat_PopulateEurostat(ByVal FirmaID As String, ByVal UgovoriID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Eurostat_PopulateEurostat
            Return MyBase.Channel.Eurostat_PopulateEurostat(FirmaID, UgovoriID, sMessage)
        End Function
        
        ''' <summary>
        ''' Iznos is sent as a Decimal, which keeps its exact decimal value on the wire. It travels
        ''' with the String NizID and the Boolean PrimjeniNaSave.
        ''' </summary>
        Public Function EuroStat_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Datum As Date, ByVal Iznos As Decimal, ByVal PrimjeniNaSave As Boolean, ByVal NizID As String, ByRef sMessage As String) As Integer Implements LineWin.CloudRealEstate.ICloudReal.EuroStat_Snimi
            Return MyBase.Channel.EuroStat_Snimi(FirmaID, ID, Datum, Iznos, PrimjeniNaSave, NizID, sMessage)
        End Function
        
        ''' <summary>
        ''' PopulateGridDokumenti and PopulateGrid_Alerti have no sMessage parameter, so the DataSet
        ''' is their only result.
        ''' </summary>
        Public Function PopulateGridDokumenti(ByVal FirmaID As String, ByVal UgovorID As Integer) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.PopulateGridDokumenti
            Return MyBase.Channel.PopulateGridDokumenti(FirmaID, UgovorID)
        End Function
        
        Public Function PopulateGrid_Alerti(ByVal FirmaID As String, ByVal UgovorID As Integer) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.PopulateGrid_Alerti
            Return MyBase.Channel.PopulateGrid_Alerti(FirmaID, UgovorID)
        End Function
        
        Public Function Ugovori_Snimi_Alerti(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Snimi_Alerti
            Return MyBase.Channel.Ugovori_Snimi_Alerti(Firma, DS, isNew, sMessage)
        End Function
        
        Public Function Ugovori_Brisi_Alerti(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Brisi_Alerti
            Return MyBase.Channel.Ugovori_Brisi_Alerti(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Message-contract form of the operation. It is marked Advanced so default IntelliSense
        ''' hides it in favour of the flat overload below. The parameters travel as fields of the
        ''' request and response objects.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RealUskladjivanjeTroskova(ByVal request As LineWin.CloudRealEstate.UskladjivanjeTroskovaRequest) As LineWin.CloudRealEstate.UskladjivanjeTroskovResponse Implements LineWin.CloudRealEstate.ICloudReal.RealUskladjivanjeTroskova
            Return MyBase.Channel.RealUskladjivanjeTroskova(request)
        End Function
        
        ''' <summary>
        ''' Flat overload that is not part of the contract. It copies each argument into a new
        ''' UskladjivanjeTroskovaRequest, sends it through the message-contract method and returns
        ''' only the response's sMessage. DTNP is a DataTable, unlike the DataSets used by the other
        ''' operations.
        ''' </summary>
        Public Function RealUskladjivanjeTroskova(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal ObjekatID As String, ByVal Cijena As Decimal, ByVal Skladiste As String, ByVal Jezik As String, ByVal DTNP As System.Data.DataTable) As String
            Dim inValue As LineWin.CloudRealEstate.UskladjivanjeTroskovaRequest = New LineWin.CloudRealEstate.UskladjivanjeTroskovaRequest()
            inValue.FirmaID = FirmaID
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.ObjekatID = ObjekatID
            inValue.Cijena = Cijena
            inValue.Skladiste = Skladiste
            inValue.Jezik = Jezik
            inValue.DTNP = DTNP
            ' Calling through the ICloudReal interface reaches the message-contract implementation
            ' above, which hands the request object to Channel.
            Dim retVal As LineWin.CloudRealEstate.UskladjivanjeTroskovResponse = CType(Me,LineWin.CloudRealEstate.ICloudReal).RealUskladjivanjeTroskova(inValue)
            Return retVal.sMessage
        End Function
        
        ''' <summary>
        ''' Here Mjesec and Godina are Integer and come after Datum, unlike AutoFakture_Calculate
        ''' and AutoFakture_Kreiraj, where they are Short and come before it.
        ''' </summary>
        Public Function AutoFakture_SELRENEX_Kreiraj(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Sklad As Short, ByVal Datum As Date, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal DSNP As System.Data.DataSet, ByVal Jezik As String) As String Implements LineWin.CloudRealEstate.ICloudReal.AutoFakture_SELRENEX_Kreiraj
            Return MyBase.Channel.AutoFakture_SELRENEX_Kreiraj(FirmaID, ObjekatID, Sklad, Datum, Mjesec, Godina, DSNP, Jezik)
        End Function
        
        ''' <summary>
        ''' OdDat and DoDat are sent as given; the proxy does not check their order.
        ''' </summary>
        Public Function Report_Rekapitulacija(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRealEstate.ICloudReal.Report_Rekapitulacija
            Return MyBase.Channel.Report_Rekapitulacija(FirmaID, ObjekatID, OdDat, DoDat, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns a single String and takes no sMessage parameter.
        ''' </summary>
        Public Function Ugovori_Copy(ByVal Firma As String, ByVal UgovorID As Integer) As String Implements LineWin.CloudRealEstate.ICloudReal.Ugovori_Copy
            Return MyBase.Channel.Ugovori_Copy(Firma, UgovorID)
        End Function
        
        ''' <summary>
        ''' Returns a String and also fills sMessage, so callers read both.
        ''' </summary>
        Public Function IndividualnaPotrosnja_Info(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipTrosenja As Integer, ByVal Brojilo As String, ByVal Jezik As String, ByRef sMessage As String) As String Implements LineWin.CloudRealEstate.ICloudReal.IndividualnaPotrosnja_Info
            Return MyBase.Channel.IndividualnaPotrosnja_Info(FirmaID, ObjekatID, TipTrosenja, Brojilo, Jezik, sMessage)
        End Function
    End Class
End Namespace
