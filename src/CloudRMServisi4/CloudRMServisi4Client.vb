' Exposes the remote ICloudRMServisi4 service to the rest of the program as an ordinary object
' whose methods run on the server. Most operations forward their arguments unchanged to
' MyBase.Channel, the WCF channel ClientBase creates and opens on first use. Operations whose
' contract uses message classes get two overloads. The one hidden from IntelliSense passes the
' request object to the channel. The plain overload packs its arguments into a request, calls the
' interface member through a cast of Me, and unpacks the response into its return value and ByRef
' arguments. All calls on one instance share a single channel, so after a fault the instance must
' be aborted and replaced.
Namespace CloudRMServisi4

    ''' <summary>
    ''' The debugger steps over every member here because of DebuggerStepThrough, so breakpoints
    ''' belong in the calling code or on the service. Inheriting ClientBase(Of ICloudRMServisi4)
    ''' supplies Channel, Open, Close and Abort. Implementing the same interface lets callers hold
    ''' the client as an ICloudRMServisi4 and swap in another implementation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRMServisi4Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi4.ICloudRMServisi4)
        Implements LineWin.CloudRMServisi4.ICloudRMServisi4

        ''' <summary>
        ''' Takes binding and address from the single endpoint configured for this contract in the
        ''' application configuration. ClientBase throws InvalidOperationException if there is no
        ''' such endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Picks the configured endpoint element whose name equals endpointConfigurationName, so
        ''' the name must match the configuration entry exactly.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviors but replaces its address with the URI
        ''' in remoteAddress. A malformed URI string fails here, before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress object can also carry identity and
        ''' address headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the endpoint entirely in code, so no configuration file entry is read. Binding
        ''' settings such as timeouts and size quotas come only from the binding object passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Sends the five arguments in this order and returns the service's DataSet. Because sMsg
        ''' is ByRef in the contract, WCF writes the reply's sMsg into the caller's variable, so the
        ''' caller receives both a DataSet and message text from one call.
        ''' </summary>
        Public Function KontrolaGK_RM2(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Godina As Short, ByVal nacin As Short, ByRef sMsg As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.KontrolaGK_RM2
            Return MyBase.Channel.KontrolaGK_RM2(FirmaID, Skladiste, Godina, nacin, sMsg)
        End Function

        ''' <summary>
        ''' The whole DataSet is serialized into the request together with its schema. Message size
        ''' grows with the row count, so a large DataSet can exceed the binding's message size quota
        ''' and fail the call. Only the String reply comes back.
        ''' </summary>
        Public Function NarudzbeKupacaWizardKreiranje(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.NarudzbeKupacaWizardKreiranje
            Return MyBase.Channel.NarudzbeKupacaWizardKreiranje(FirmaID, xDS)
        End Function

        ''' <summary>
        ''' Skladiste is an Integer here, while KontrolaGK_RM2 declares it as a Short. A value such
        ''' as 40000 fits this call but cannot be passed to that one.
        ''' </summary>
        Public Function PomDok_RasporedKolicinaSaLagera(ByVal FirmaID As String, ByVal Skladiste As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.PomDok_RasporedKolicinaSaLagera
            Return MyBase.Channel.PomDok_RasporedKolicinaSaLagera(FirmaID, Skladiste)
        End Function

        ''' <summary>
        ''' Returns the service's String reply untouched. The client does not interpret it, so the
        ''' caller must decide from that text whether the link was made.
        ''' </summary>
        Public Function Kalkulacija_PovezivanjeSaNarudzbom(ByVal FirmaID As String, ByVal KalkID As Integer, ByVal NarID As Integer) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Kalkulacija_PovezivanjeSaNarudzbom
            Return MyBase.Channel.Kalkulacija_PovezivanjeSaNarudzbom(FirmaID, KalkID, NarID)
        End Function

        ''' <summary>
        ''' DS travels by value as a serialized copy. Any changes the service makes to its rows do
        ''' not appear in the caller's DataSet, and the String reply is the only result.
        ''' </summary>
        Public Function Kalkulacija_RasporedNenarucenihKolicina(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal KalkSklad As Short, ByVal KalkDok As String) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Kalkulacija_RasporedNenarucenihKolicina
            Return MyBase.Channel.Kalkulacija_RasporedNenarucenihKolicina(FirmaID, DS, KalkSklad, KalkDok)
        End Function

        ''' <summary>
        ''' Unlike Kalkulacija_RasporedNenarucenihKolicina, which sends a DataSet and gets a String,
        ''' this call sends keys only (ZagID, Dobav) and receives a DataSet.
        ''' </summary>
        Public Function Kalkulacija_RasporedNenarucenihGrid(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dobav As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Kalkulacija_RasporedNenarucenihGrid
            Return MyBase.Channel.Kalkulacija_RasporedNenarucenihGrid(FirmaID, ZagID, Dobav)
        End Function

        ''' <summary>
        ''' Seven positional arguments. KalkSklad and KalkVS are Shorts, so Integer values must be
        ''' converted first, and converting 40000 throws OverflowException before anything is sent.
        ''' KalkDok and KalkObrJed are adjacent Strings that compile even when swapped.
        ''' </summary>
        Public Function Kalkulacija_RasporedNarucenihKolicina(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dobav As String, ByVal KalkSklad As Short, ByVal KalkDok As String, ByVal KalkObrJed As String, ByVal KalkVS As Short) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Kalkulacija_RasporedNarucenihKolicina
            Return MyBase.Channel.Kalkulacija_RasporedNarucenihKolicina(FirmaID, ZagID, Dobav, KalkSklad, KalkDok, KalkObrJed, KalkVS)
        End Function

        ''' <summary>
        ''' FirmaID is the only input, so the returned DataSet depends on nothing else the client
        ''' sends.
        ''' </summary>
        Public Function ZbirneNar_ArhivaGrid(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_ArhivaGrid
            Return MyBase.Channel.ZbirneNar_ArhivaGrid(FirmaID)
        End Function

        ''' <summary>
        ''' Sends FirmaID and NazID and returns the service's String reply. No DataSet comes back,
        ''' so a caller that shows the refreshed quantities must reload them with another call.
        ''' </summary>
        Public Function ZbirneNar_OsvjeziPostojeceKolicine(ByVal FirmaID As String, ByVal NazID As Integer) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_OsvjeziPostojeceKolicine
            Return MyBase.Channel.ZbirneNar_OsvjeziPostojeceKolicine(FirmaID, NazID)
        End Function

        ''' <summary>
        ''' Same FirmaID, NazID pair as the refresh call above, plus Dobav. The result arrives as a
        ''' DataSet.
        ''' </summary>
        Public Function ZbirneNar_PregledPoDobavljacu(ByVal FirmaID As String, ByVal NazID As Integer, ByVal Dobav As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_PregledPoDobavljacu
            Return MyBase.Channel.ZbirneNar_PregledPoDobavljacu(FirmaID, NazID, Dobav)
        End Function

        ''' <summary>
        ''' Message-contract form of the operation. EditorBrowsable Advanced keeps it out of default
        ''' IntelliSense lists so callers use the plain overload below. It hands the request object
        ''' to the channel and returns the raw response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ZbirneNar_CboDobavljacaNaNarudzbi(ByVal request As LineWin.CloudRMServisi4.ZbirneNar_CboDobavljacaNaNarudzbiRequest) As LineWin.CloudRMServisi4.ZbirneNar_CboDobavljacaNaNarudzbiResponse Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_CboDobavljacaNaNarudzbi
            Return MyBase.Channel.ZbirneNar_CboDobavljacaNaNarudzbi(request)
        End Function

        ''' <summary>
        ''' Plain overload: copies FirmaID and NazID into a new request, then returns the byte array
        ''' held in the response's result field.
        ''' </summary>
        Public Function ZbirneNar_CboDobavljacaNaNarudzbi(ByVal FirmaID As String, ByVal NazID As Integer) As Byte()
            Dim inValue As LineWin.CloudRMServisi4.ZbirneNar_CboDobavljacaNaNarudzbiRequest = New LineWin.CloudRMServisi4.ZbirneNar_CboDobavljacaNaNarudzbiRequest()
            inValue.FirmaID = FirmaID
            inValue.NazID = NazID
            ' The cast to ICloudRMServisi4 makes this call go to the interface implementation
            ' above, which is the member that reaches the channel. Calling an overload by name
            ' here would not reach the same code path.
            Dim retVal As LineWin.CloudRMServisi4.ZbirneNar_CboDobavljacaNaNarudzbiResponse = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).ZbirneNar_CboDobavljacaNaNarudzbi(inValue)
            Return retVal.ZbirneNar_CboDobavljacaNaNarudzbiResult
        End Function

        ''' <summary>
        ''' VB identifiers are case-insensitive, so NAZID here is treated the same way as NazID in
        ''' the other calls. Only the argument position matters to the channel.
        ''' </summary>
        Public Function ZbirneNar_ZakljuciNarudzbu(ByVal FirmaID As String, ByVal NAZID As Integer) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_ZakljuciNarudzbu
            Return MyBase.Channel.ZbirneNar_ZakljuciNarudzbu(FirmaID, NAZID)
        End Function

        ''' <summary>
        ''' skinutaKolicina is a Decimal, so quantities keep their exact decimal digits over the
        ''' wire. Only a Boolean comes back, so a caller that gets False has no message text from
        ''' this call.
        ''' </summary>
        Public Function ZbirneNar_ObrisiStavkuVecNarucenu(ByVal FirmaID As String, ByVal nasID As Integer, ByVal dobav As String, ByVal skinutaKolicina As Decimal) As Boolean Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_ObrisiStavkuVecNarucenu
            Return MyBase.Channel.ZbirneNar_ObrisiStavkuVecNarucenu(FirmaID, nasID, dobav, skinutaKolicina)
        End Function

        ''' <summary>
        ''' noviNiz and noviUkupniNiz are passed as plain Strings. The client neither builds nor
        ''' checks their content, so their format is whatever the service expects.
        ''' </summary>
        Public Function ZbirneNar_DodajJednuNarudzbuNaZbirnu(ByVal FirmaID As String, ByVal noviNiz As String, ByVal noviUkupniNiz As String, ByVal NazID As Integer) As Boolean Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_DodajJednuNarudzbuNaZbirnu
            Return MyBase.Channel.ZbirneNar_DodajJednuNarudzbuNaZbirnu(FirmaID, noviNiz, noviUkupniNiz, NazID)
        End Function

        ''' <summary>
        ''' sMsg is ByRef, so together with the Boolean result the caller receives the service's
        ''' message text written back into its own variable.
        ''' </summary>
        Public Function ZbirneNar_SkiniJednuNarudzbuIzZbirne(ByVal FirmaID As String, ByVal nizNar As String, ByVal rmzID As Integer, ByRef sMsg As String) As Boolean Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_SkiniJednuNarudzbuIzZbirne
            Return MyBase.Channel.ZbirneNar_SkiniJednuNarudzbuIzZbirne(FirmaID, nizNar, rmzID, sMsg)
        End Function

        ''' <summary>
        ''' DS is sent by value and dolaznoSklad as a Short. Only the Boolean returns, and rows the
        ''' service changes are not reflected back into DS.
        ''' </summary>
        Public Function ZbirneNar_DetaljiStavke_Snimi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal NasID As Integer, ByVal dolaznoSklad As Short) As Boolean Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_DetaljiStavke_Snimi
            Return MyBase.Channel.ZbirneNar_DetaljiStavke_Snimi(FirmaID, DS, NasID, dolaznoSklad)
        End Function

        ''' <summary>
        ''' Uses the same four arguments, in the same order, as ZbirneNar_DetaljiStavke below. One
        ''' call returns a Boolean and the other a DataSet for the same NazID, NasID and zaSifru.
        ''' </summary>
        Public Function ZbirneNar_OdbijSvuKolicinuJedneStavke(ByVal FirmaID As String, ByVal NazID As Integer, ByVal NasID As Integer, ByVal zaSifru As String) As Boolean Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_OdbijSvuKolicinuJedneStavke
            Return MyBase.Channel.ZbirneNar_OdbijSvuKolicinuJedneStavke(FirmaID, NazID, NasID, zaSifru)
        End Function

        Public Function ZbirneNar_DetaljiStavke(ByVal FirmaID As String, ByVal NazID As Integer, ByVal NasID As Integer, ByVal zaSifru As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_DetaljiStavke
            Return MyBase.Channel.ZbirneNar_DetaljiStavke(FirmaID, NazID, NasID, zaSifru)
        End Function

        ''' <summary>
        ''' Nine positional arguments. ZagID, nasID and nasxID are all Integers, and Kolicina and NC
        ''' are both Decimals, so a swapped pair compiles but sends the wrong values. Keep call
        ''' sites in exactly this order.
        ''' </summary>
        Public Function ZbirneNarSta_Narucivanje_Snimi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal nasID As Integer, ByVal nasxID As Integer, ByVal Dobav As String, ByVal Sifra As String, ByVal Kolicina As Decimal, ByVal NC As Decimal, ByVal pojedinacnaIzmjeni As Boolean) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNarSta_Narucivanje_Snimi
            Return MyBase.Channel.ZbirneNarSta_Narucivanje_Snimi(FirmaID, ZagID, nasID, nasxID, Dobav, Sifra, Kolicina, NC, pojedinacnaIzmjeni)
        End Function

        ''' <summary>
        ''' zaSifru and OriginalBroj are adjacent Strings sent as given. The result is a DataSet.
        ''' </summary>
        Public Function ZbirneNar_GridoviNabavka_Cjenovnici(ByVal FirmaID As String, ByVal zaSifru As String, ByVal OriginalBroj As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_GridoviNabavka_Cjenovnici
            Return MyBase.Channel.ZbirneNar_GridoviNabavka_Cjenovnici(FirmaID, zaSifru, OriginalBroj)
        End Function

        ''' <summary>
        ''' Sends Juzer in addition to FirmaID. ZbirneNar_PopulateGridAktivna below sends FirmaID
        ''' only.
        ''' </summary>
        Public Function ZbirneNar_PopulateGrid(ByVal FirmaID As String, ByVal Juzer As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_PopulateGrid
            Return MyBase.Channel.ZbirneNar_PopulateGrid(FirmaID, Juzer)
        End Function

        Public Function ZbirneNar_PopulateGridAktivna(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_PopulateGridAktivna
            Return MyBase.Channel.ZbirneNar_PopulateGridAktivna(FirmaID)
        End Function

        ''' <summary>
        ''' Returns an Integer rather than the String or Boolean used by most ZbirneNar calls. nizID
        ''' travels as one String without client-side parsing.
        ''' </summary>
        Public Function ZbirneNar_NovaNarudzba(ByVal FirmaID As String, ByVal NaDan As Date, ByVal nizID As String) As Integer Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_NovaNarudzba
            Return MyBase.Channel.ZbirneNar_NovaNarudzba(FirmaID, NaDan, nizID)
        End Function

        ''' <summary>
        ''' skladStanja is an Integer, while many warehouse arguments elsewhere in this class are
        ''' Shorts.
        ''' </summary>
        Public Function ZbirneNar_GridStavki(ByVal FirmaID As String, ByVal ID As Integer, ByVal skladStanja As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_GridStavki
            Return MyBase.Channel.ZbirneNar_GridStavki(FirmaID, ID, skladStanja)
        End Function

        Public Function ZbirneNar_PregledNarucenihKolicinaPoProdavnicama(ByVal FirmaID As String, ByVal nasID As Integer, ByVal Dobav As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ZbirneNar_PregledNarucenihKolicinaPoProdavnicama
            Return MyBase.Channel.ZbirneNar_PregledNarucenihKolicinaPoProdavnicama(FirmaID, nasID, Dobav)
        End Function

        ''' <summary>
        ''' Message-contract form for the report. Callers normally use the overload below, which
        ''' builds the request from individual arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RM_KarticeRobe_Report(ByVal request As LineWin.CloudRMServisi4.RM_KarticeRobe_ReportRequest) As LineWin.CloudRMServisi4.RM_KarticeRobe_ReportResponse Implements LineWin.CloudRMServisi4.ICloudRMServisi4.RM_KarticeRobe_Report
            Return MyBase.Channel.RM_KarticeRobe_Report(request)
        End Function

        ''' <summary>
        ''' Copies all thirteen arguments into the request, including the current sMessage and
        ''' IsZip, so those two travel in both directions. After the call, both are overwritten from
        ''' the response and the report bytes are returned.
        ''' </summary>
        Public Function RM_KarticeRobe_Report(ByVal FirmaID As String, ByVal VS As Short, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal iProizvodjacVrsta As Short, ByVal ProizvodjacSifra As String, ByVal VN As String, ByRef sMessage As String, ByRef IsZip As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi4.RM_KarticeRobe_ReportRequest = New LineWin.CloudRMServisi4.RM_KarticeRobe_ReportRequest()
            inValue.FirmaID = FirmaID
            inValue.VS = VS
            inValue.nizSkladista = nizSkladista
            inValue.nizGrupa = nizGrupa
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.WithDnevna = WithDnevna
            inValue.Jezik = Jezik
            inValue.iProizvodjacVrsta = iProizvodjacVrsta
            inValue.ProizvodjacSifra = ProizvodjacSifra
            inValue.VN = VN
            ' Because sMessage and IsZip are sent as inputs too, whatever the caller's variables
            ' held before the call reaches the service.
            inValue.sMessage = sMessage
            inValue.IsZip = IsZip
            ' Calls through the interface cast so the request reaches the message-contract member
            ' above and from there the channel.
            Dim retVal As LineWin.CloudRMServisi4.RM_KarticeRobe_ReportResponse = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).RM_KarticeRobe_Report(inValue)
            ' Copies the reply's values back into the caller's variables. The request object holds
            ' only copies, so without these assignments the ByRef parameters would keep their old
            ' values.
            sMessage = retVal.sMessage
            IsZip = retVal.IsZip
            Return retVal.RM_KarticeRobe_ReportResult
        End Function

        ''' <summary>
        ''' Message-contract form for the Sint report, which has its own request and response
        ''' classes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RM_KarticeRobe_Report_Sint(ByVal request As LineWin.CloudRMServisi4.RM_KarticeRobe_Report_SintRequest) As LineWin.CloudRMServisi4.RM_KarticeRobe_Report_SintResponse Implements LineWin.CloudRMServisi4.ICloudRMServisi4.RM_KarticeRobe_Report_Sint
            Return MyBase.Channel.RM_KarticeRobe_Report_Sint(request)
        End Function

        ''' <summary>
        ''' Same thirteen parameters and the same flow as RM_KarticeRobe_Report: sMessage and IsZip
        ''' are sent in, overwritten from the response, and the result bytes are returned.
        ''' </summary>
        Public Function RM_KarticeRobe_Report_Sint(ByVal FirmaID As String, ByVal VS As Short, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal iProizvodjacVrsta As Short, ByVal ProizvodjacSifra As String, ByVal VN As String, ByRef sMessage As String, ByRef IsZip As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi4.RM_KarticeRobe_Report_SintRequest = New LineWin.CloudRMServisi4.RM_KarticeRobe_Report_SintRequest()
            inValue.FirmaID = FirmaID
            inValue.VS = VS
            inValue.nizSkladista = nizSkladista
            inValue.nizGrupa = nizGrupa
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.WithDnevna = WithDnevna
            inValue.Jezik = Jezik
            inValue.iProizvodjacVrsta = iProizvodjacVrsta
            inValue.ProizvodjacSifra = ProizvodjacSifra
            inValue.VN = VN
            inValue.sMessage = sMessage
            inValue.IsZip = IsZip
            ' Routed through the interface cast to the message-contract member above.
            Dim retVal As LineWin.CloudRMServisi4.RM_KarticeRobe_Report_SintResponse = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).RM_KarticeRobe_Report_Sint(inValue)
            sMessage = retVal.sMessage
            IsZip = retVal.IsZip
            Return retVal.RM_KarticeRobe_Report_SintResult
        End Function

        ''' <summary>
        ''' bezObziraDobavljaca and samoIspodMinimum are Shorts, while bSvaSkladista is a Boolean.
        ''' Each is forwarded as given, with no conversion between the two forms.
        ''' </summary>
        Public Function RM_NarudzbeDob_NaruciDoMax(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dobavljac As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta As Short, ByVal bezObziraDobavljaca As Short, ByVal nizGrupa As String, ByVal samoIspodMinimum As Short, ByVal bSvaSkladista As Boolean) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.RM_NarudzbeDob_NaruciDoMax
            Return MyBase.Channel.RM_NarudzbeDob_NaruciDoMax(FirmaID, ZagID, Dobavljac, Datum, Skladiste, Vrsta, bezObziraDobavljaca, nizGrupa, samoIspodMinimum, bSvaSkladista)
        End Function

        ''' <summary>
        ''' nizZaglavlja is one String that the client sends without splitting. spojiKolicine and
        ''' cijenePoPolitikama are adjacent Booleans, so their order matters at the call site.
        ''' </summary>
        Public Function FaktServisi_NoveFakture_OdRaznihRobnih(ByVal FirmaID As String, ByVal NaSkladistu As Integer, ByVal nizZaglavlja As String, ByVal naDan As Date, ByVal VS As Short, ByVal spojiKolicine As Boolean, ByVal cijenePoPolitikama As Boolean, ByVal nacinKreiranja As Short, ByVal polazniVD As Short, ByVal Juzer As String) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.FaktServisi_NoveFakture_OdRaznihRobnih
            Return MyBase.Channel.FaktServisi_NoveFakture_OdRaznihRobnih(FirmaID, NaSkladistu, nizZaglavlja, naDan, VS, spojiKolicine, cijenePoPolitikama, nacinKreiranja, polazniVD, Juzer)
        End Function

        ''' <summary>
        ''' Fifteen positional arguments, seven of them Strings in a row from NizProizvodjaca to
        ''' juzer. A swapped pair still compiles and silently sends the wrong filters.
        ''' </summary>
        Public Function Fakture_NoveStavkeWizard(ByVal FirmaID As String, ByVal Kupac As String, ByVal NaDan As Date, ByVal Skladiste As Short, ByVal VS As Short, ByVal VD As Short, ByVal NizProizvodjaca As String, ByVal NizUvoznika As String, ByVal NizGrupa As String, ByVal xNizMarke As String, ByVal xNizBrend As String, ByVal xNizRang As String, ByVal juzer As String, ByVal uZag As Integer, ByVal samoNjegovi As Boolean) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Fakture_NoveStavkeWizard
            Return MyBase.Channel.Fakture_NoveStavkeWizard(FirmaID, Kupac, NaDan, Skladiste, VS, VD, NizProizvodjaca, NizUvoznika, NizGrupa, xNizMarke, xNizBrend, xNizRang, juzer, uZag, samoNjegovi)
        End Function

        ''' <summary>
        ''' Message-contract form of the Excel export. Callers use the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Fakture_ExportExcel_v1_v2(ByVal request As LineWin.CloudRMServisi4.Fakture_ExportExcel_v1_v2Request) As LineWin.CloudRMServisi4.Fakture_ExportExcel_v1_v2Response Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Fakture_ExportExcel_v1_v2
            Return MyBase.Channel.Fakture_ExportExcel_v1_v2(request)
        End Function

        ''' <summary>
        ''' sMsg and isZip are copied into the request before the call and from the response after
        ''' it, so both act as in/out values. The returned bytes come from the response's result
        ''' field.
        ''' </summary>
        Public Function Fakture_ExportExcel_v1_v2(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NaSkladistu As Integer, ByVal naDan As Date, ByVal ver As Short, ByRef sMsg As String, ByRef isZip As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi4.Fakture_ExportExcel_v1_v2Request = New LineWin.CloudRMServisi4.Fakture_ExportExcel_v1_v2Request()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.NaSkladistu = NaSkladistu
            inValue.naDan = naDan
            inValue.ver = ver
            inValue.sMsg = sMsg
            inValue.isZip = isZip
            Dim retVal As LineWin.CloudRMServisi4.Fakture_ExportExcel_v1_v2Response = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).Fakture_ExportExcel_v1_v2(inValue)
            sMsg = retVal.sMsg
            isZip = retVal.isZip
            Return retVal.Fakture_ExportExcel_v1_v2Result
        End Function

        ''' <summary>
        ''' Message-contract form. Its request field is named Firma rather than FirmaID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PrometPredracuna_Byte(ByVal request As LineWin.CloudRMServisi4.PrometPredracuna_ByteRequest) As LineWin.CloudRMServisi4.PrometPredracuna_ByteResponse Implements LineWin.CloudRMServisi4.ICloudRMServisi4.PrometPredracuna_Byte
            Return MyBase.Channel.PrometPredracuna_Byte(request)
        End Function

        ''' <summary>
        ''' The ByRef pair comes as IsZip then sMessage, the reverse of the report and export calls
        ''' above. Positional callers must follow this order, and the request and response copies
        ''' keep it too.
        ''' </summary>
        Public Function PrometPredracuna_Byte(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizPartnera_PLU As String, ByVal NizSkladista As String, ByVal DnevnaObrada As Short, ByVal isRealizovani As Short, ByRef IsZip As Boolean, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi4.PrometPredracuna_ByteRequest = New LineWin.CloudRMServisi4.PrometPredracuna_ByteRequest()
            inValue.Firma = Firma
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.NizPartnera_PLU = NizPartnera_PLU
            inValue.NizSkladista = NizSkladista
            inValue.DnevnaObrada = DnevnaObrada
            inValue.isRealizovani = isRealizovani
            inValue.IsZip = IsZip
            inValue.sMessage = sMessage
            Dim retVal As LineWin.CloudRMServisi4.PrometPredracuna_ByteResponse = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).PrometPredracuna_Byte(inValue)
            IsZip = retVal.IsZip
            sMessage = retVal.sMessage
            Return retVal.PrometPredracuna_ByteResult
        End Function

        ''' <summary>
        ''' FirmaID is the only input, and the service returns a DataSet.
        ''' </summary>
        Public Function Kalo_VD(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Kalo_VD
            Return MyBase.Channel.Kalo_VD(FirmaID)
        End Function

        ''' <summary>
        ''' Tender is an Integer key sent with FirmaID. The result is a DataSet.
        ''' </summary>
        Public Function Tender_Report(ByVal FirmaID As String, ByVal Tender As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Tender_Report
            Return MyBase.Channel.Tender_Report(FirmaID, Tender)
        End Function

        ''' <summary>
        ''' RokFefo is a String while RokkMetod is a Date, so the two cannot be swapped by mistake.
        ''' sMessage is ByRef and receives the service's text.
        ''' </summary>
        Public Function Rok_Report(ByVal FirmaID As String, ByVal Kupac As String, ByVal Sifra As String, ByVal RokFefo As String, ByVal RokkMetod As Date, ByVal Metod As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Rok_Report
            Return MyBase.Channel.Rok_Report(FirmaID, Kupac, Sifra, RokFefo, RokkMetod, Metod, sMessage)
        End Function

        ''' <summary>
        ''' Sends FirmaID and zagID and returns the service's String reply. The two Prijenosnice
        ''' variants below add otacZagID and Skladiste2.
        ''' </summary>
        Public Function DodavanjeRokova_FaktureFEFOMetoda(ByVal FirmaID As String, ByVal zagID As Integer) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.DodavanjeRokova_FaktureFEFOMetoda
            Return MyBase.Channel.DodavanjeRokova_FaktureFEFOMetoda(FirmaID, zagID)
        End Function

        ''' <summary>
        ''' otacZagID and zagID are both Integers in adjacent positions, so their order must match
        ''' this signature.
        ''' </summary>
        Public Function DodavanjeRokova_Prijenosnice_FEFOMetoda(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal Skladiste2 As Short) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.DodavanjeRokova_Prijenosnice_FEFOMetoda
            Return MyBase.Channel.DodavanjeRokova_Prijenosnice_FEFOMetoda(FirmaID, zagID, otacZagID, Skladiste2)
        End Function

        ''' <summary>
        ''' Same four arguments in the same order as the FEFO variant above. Only the called
        ''' operation differs.
        ''' </summary>
        Public Function DodavanjeRokova_Prijenosnice_PoProdaji(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal Skladiste2 As Short) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.DodavanjeRokova_Prijenosnice_PoProdaji
            Return MyBase.Channel.DodavanjeRokova_Prijenosnice_PoProdaji(FirmaID, zagID, otacZagID, Skladiste2)
        End Function

        ''' <summary>
        ''' UkupnoMPV and sMessage are both ByRef, so one call yields a DataSet plus a Decimal and a
        ''' String written back by the service. isUnionF between them is a plain Short input.
        ''' </summary>
        Public Function Report_ZaduzenjeVozaca(ByVal FirmaID As String, ByVal Fazs As String, ByVal Jezik As String, ByRef UkupnoMPV As Decimal, ByVal isUnionF As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Report_ZaduzenjeVozaca
            Return MyBase.Channel.Report_ZaduzenjeVozaca(FirmaID, Fazs, Jezik, UkupnoMPV, isUnionF, sMessage)
        End Function

        ''' <summary>
        ''' Sends the DataSet with FirmaID and returns the service's String reply.
        ''' </summary>
        Public Function Fakture_ImportServis(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Fakture_ImportServis
            Return MyBase.Channel.Fakture_ImportServis(FirmaID, DS)
        End Function

        ''' <summary>
        ''' Same as Fakture_ImportServis but with an extra NacinPlacanja Short.
        ''' </summary>
        Public Function Fakture_ImportServis_FU(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal NacinPlacanja As Short) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Fakture_ImportServis_FU
            Return MyBase.Channel.Fakture_ImportServis_FU(FirmaID, DS, NacinPlacanja)
        End Function

        ''' <summary>
        ''' Knjizeno is passed as a String, not a Boolean, and SkladID as a Short.
        ''' </summary>
        Public Function StanjeArtikalaSvihNaSkladistu(ByVal FirmaID As String, ByVal SkladID As Short, ByVal NaDan As Date, ByVal Knjizeno As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.StanjeArtikalaSvihNaSkladistu
            Return MyBase.Channel.StanjeArtikalaSvihNaSkladistu(FirmaID, SkladID, NaDan, Knjizeno)
        End Function

        ''' <summary>
        ''' SkladID is a Short and naDan a Date, both forwarded unchanged.
        ''' </summary>
        Public Function PopulateGridRadnihnalogaZaPrijenosnicu(ByVal FirmaID As String, ByVal SkladID As Short, ByVal naDan As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.PopulateGridRadnihnalogaZaPrijenosnicu
            Return MyBase.Channel.PopulateGridRadnihnalogaZaPrijenosnicu(FirmaID, SkladID, naDan)
        End Function

        ''' <summary>
        ''' VD is an Integer here, while other VD parameters in this class are Shorts. sMessage is
        ''' ByRef.
        ''' </summary>
        Public Function ROL_ZahtjevZaOvjeru(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ROL_ZahtjevZaOvjeru
            Return MyBase.Channel.ROL_ZahtjevZaOvjeru(FirmaID, ZagID, VD, sMessage)
        End Function

        ''' <summary>
        ''' ZagID and ZagID2 are adjacent Integers, and Sklad1 is an Integer too, so argument order
        ''' is the only guard against mixing them up.
        ''' </summary>
        Public Function Prijenosnice_OsvjeziNC(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal ZagID2 As Integer, ByVal Sklad1 As Integer) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Prijenosnice_OsvjeziNC
            Return MyBase.Channel.Prijenosnice_OsvjeziNC(FirmaID, ZagID, ZagID2, Sklad1)
        End Function

        ''' <summary>
        ''' The FEFOUnion calls, including the Prijenosnice and _Parcijalno variants further down,
        ''' all send FirmaID and zagID and return a String.
        ''' </summary>
        Public Function FEFOUnion(ByVal FirmaID As String, ByVal zagID As Integer) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.FEFOUnion
            Return MyBase.Channel.FEFOUnion(FirmaID, zagID)
        End Function

        Public Function FEFOUnion_Prijenosnice(ByVal FirmaID As String, ByVal zagID As Integer) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.FEFOUnion_Prijenosnice
            Return MyBase.Channel.FEFOUnion_Prijenosnice(FirmaID, zagID)
        End Function

        ''' <summary>
        ''' Message-contract form that uses the KarticeRobeReq and ReportOdgovor classes instead of
        ''' request and response classes named after the operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RM_KarticeRobe_Report_PS(ByVal request As LineWin.CloudRMServisi4.KarticeRobeReq) As LineWin.CloudRMServisi4.ReportOdgovor Implements LineWin.CloudRMServisi4.ICloudRMServisi4.RM_KarticeRobe_Report_PS
            Return MyBase.Channel.RM_KarticeRobe_Report_PS(request)
        End Function

        ''' <summary>
        ''' Adds SamoTekuci and predracuniOT to the thirteen report parameters. sMessage and IsZip
        ''' carry OutAttribute and are never copied into the request, so unlike
        ''' RM_KarticeRobe_Report their incoming values are ignored.
        ''' </summary>
        Public Function RM_KarticeRobe_Report_PS(ByVal FirmaID As String, ByVal VS As Short, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal iProizvodjacVrsta As Short, ByVal ProizvodjacSifra As String, ByVal VN As String, ByVal SamoTekuci As Boolean, ByVal predracuniOT As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi4.KarticeRobeReq = New LineWin.CloudRMServisi4.KarticeRobeReq()
            inValue.FirmaID = FirmaID
            inValue.VS = VS
            inValue.nizSkladista = nizSkladista
            inValue.nizGrupa = nizGrupa
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.WithDnevna = WithDnevna
            inValue.Jezik = Jezik
            inValue.iProizvodjacVrsta = iProizvodjacVrsta
            inValue.ProizvodjacSifra = ProizvodjacSifra
            inValue.VN = VN
            inValue.SamoTekuci = SamoTekuci
            inValue.predracuniOT = predracuniOT
            Dim retVal As LineWin.CloudRMServisi4.ReportOdgovor = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).RM_KarticeRobe_Report_PS(inValue)
            ' Both out values and the report bytes come from the ReportOdgovor response. The bytes
            ' are read from its Bajtovi field.
            sMessage = retVal.sMessage
            IsZip = retVal.IsZip
            Return retVal.Bajtovi
        End Function

        ''' <summary>
        ''' Message-contract form for the Sint_PS report.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RM_KarticeRobe_Report_Sint_PS(ByVal request As LineWin.CloudRMServisi4.RM_KarticeRobe_Report_Sint_PSRequest) As LineWin.CloudRMServisi4.RM_KarticeRobe_Report_Sint_PSResponse Implements LineWin.CloudRMServisi4.ICloudRMServisi4.RM_KarticeRobe_Report_Sint_PS
            Return MyBase.Channel.RM_KarticeRobe_Report_Sint_PS(request)
        End Function

        ''' <summary>
        ''' Has SamoTekuci but not predracuniOT. Unlike the _PS overload above, sMessage and IsZip
        ''' are plain ByRef and are sent in the request as well as read back.
        ''' </summary>
        Public Function RM_KarticeRobe_Report_Sint_PS(ByVal FirmaID As String, ByVal VS As Short, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal iProizvodjacVrsta As Short, ByVal ProizvodjacSifra As String, ByVal VN As String, ByVal SamoTekuci As Boolean, ByRef sMessage As String, ByRef IsZip As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi4.RM_KarticeRobe_Report_Sint_PSRequest = New LineWin.CloudRMServisi4.RM_KarticeRobe_Report_Sint_PSRequest()
            inValue.FirmaID = FirmaID
            inValue.VS = VS
            inValue.nizSkladista = nizSkladista
            inValue.nizGrupa = nizGrupa
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.WithDnevna = WithDnevna
            inValue.Jezik = Jezik
            inValue.iProizvodjacVrsta = iProizvodjacVrsta
            inValue.ProizvodjacSifra = ProizvodjacSifra
            inValue.VN = VN
            inValue.SamoTekuci = SamoTekuci
            inValue.sMessage = sMessage
            inValue.IsZip = IsZip
            Dim retVal As LineWin.CloudRMServisi4.RM_KarticeRobe_Report_Sint_PSResponse = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).RM_KarticeRobe_Report_Sint_PS(inValue)
            sMessage = retVal.sMessage
            IsZip = retVal.IsZip
            Return retVal.RM_KarticeRobe_Report_Sint_PSResult
        End Function

        ''' <summary>
        ''' The voucher calls follow one pattern: grid loads and single-record loads return
        ''' DataSets, deletes return the service's String reply, and saves go through message
        ''' contracts that return a SnimiOdgovor.
        ''' </summary>
        Public Function Vauceri_PopulateGridZag(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Vauceri_PopulateGridZag
            Return MyBase.Channel.Vauceri_PopulateGridZag(FirmaID)
        End Function

        Public Function Vauceri_PopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Vauceri_PopulateGridSta
            Return MyBase.Channel.Vauceri_PopulateGridSta(FirmaID, ZagID)
        End Function

        Public Function Vauceri_LoadZaglavlje(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Vauceri_LoadZaglavlje
            Return MyBase.Channel.Vauceri_LoadZaglavlje(FirmaID, ZagID)
        End Function

        ''' <summary>
        ''' Takes StaID rather than ZagID, so it loads by a different key than the header calls
        ''' above.
        ''' </summary>
        Public Function Vauceri_LoadStavku(ByVal FirmaID As String, ByVal StaID As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Vauceri_LoadStavku
            Return MyBase.Channel.Vauceri_LoadStavku(FirmaID, StaID)
        End Function

        Public Function Vauceri_BrisiZaglavlje(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Vauceri_BrisiZaglavlje
            Return MyBase.Channel.Vauceri_BrisiZaglavlje(FirmaID, ZagID)
        End Function

        ''' <summary>
        ''' Same shape as Vauceri_BrisiZaglavlje but keyed by staID. The String reply is the only
        ''' feedback.
        ''' </summary>
        Public Function Vauceri_BrisiStavku(ByVal FirmaID As String, ByVal staID As Integer) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Vauceri_BrisiStavku
            Return MyBase.Channel.Vauceri_BrisiStavku(FirmaID, staID)
        End Function

        ''' <summary>
        ''' Message-contract form of the header save, which takes a VaucerZag and returns a
        ''' SnimiOdgovor.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Vauceri_SnimiZaglavlje(ByVal request As LineWin.CloudRMServisi4.VaucerZag) As LineWin.CloudRMServisi4.SnimiOdgovor Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Vauceri_SnimiZaglavlje
            Return MyBase.Channel.Vauceri_SnimiZaglavlje(request)
        End Function

        ''' <summary>
        ''' Returns newID from SnimiOdgovor and writes sOdgovor, whose OutAttribute means nothing
        ''' the caller puts in it is sent. isNew is forwarded as given; the client does not check it
        ''' against VZID.
        ''' </summary>
        Public Function Vauceri_SnimiZaglavlje(ByVal FirmaID As String, ByVal VZID As Integer, ByVal Naziv As String, ByVal Izdavac As String, ByVal VrijediOd As Date, ByVal VrijediDo As Date, ByVal Vrijednost As Decimal, ByVal Tip As Short, ByVal Skladista As String, ByVal isNew As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudRMServisi4.VaucerZag = New LineWin.CloudRMServisi4.VaucerZag()
            inValue.FirmaID = FirmaID
            inValue.VZID = VZID
            inValue.Naziv = Naziv
            inValue.Izdavac = Izdavac
            inValue.VrijediOd = VrijediOd
            inValue.VrijediDo = VrijediDo
            inValue.Vrijednost = Vrijednost
            inValue.Tip = Tip
            inValue.Skladista = Skladista
            inValue.isNew = isNew
            Dim retVal As LineWin.CloudRMServisi4.SnimiOdgovor = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).Vauceri_SnimiZaglavlje(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.newID
        End Function

        ''' <summary>
        ''' Message-contract form of the line save, which takes a VaucerSta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Vauceri_SnimiStavku(ByVal request As LineWin.CloudRMServisi4.VaucerSta) As LineWin.CloudRMServisi4.SnimiOdgovor Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Vauceri_SnimiStavku
            Return MyBase.Channel.Vauceri_SnimiStavku(request)
        End Function

        ''' <summary>
        ''' VSID and VZID are adjacent Integers, so their order matters. As with the header save,
        ''' the result is newID and sOdgovor is output only.
        ''' </summary>
        Public Function Vauceri_SnimiStavku(ByVal FirmaID As String, ByVal VSID As Integer, ByVal VZID As Integer, ByVal SerBr As String, ByVal Kolicina As Decimal, ByVal isNew As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudRMServisi4.VaucerSta = New LineWin.CloudRMServisi4.VaucerSta()
            inValue.FirmaID = FirmaID
            inValue.VSID = VSID
            inValue.VZID = VZID
            inValue.SerBr = SerBr
            inValue.Kolicina = Kolicina
            inValue.isNew = isNew
            Dim retVal As LineWin.CloudRMServisi4.SnimiOdgovor = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).Vauceri_SnimiStavku(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.newID
        End Function

        ''' <summary>
        ''' Message-contract form of the serial-number import.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Vauceri_ImportSerijskih(ByVal request As LineWin.CloudRMServisi4.Vauceri_ImportSerijskihRequest) As LineWin.CloudRMServisi4.Vauceri_ImportSerijskihResponse Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Vauceri_ImportSerijskih
            Return MyBase.Channel.Vauceri_ImportSerijskih(request)
        End Function

        ''' <summary>
        ''' Sends the byte array as given, without reading or checking its content on the client,
        ''' and returns only the String result.
        ''' </summary>
        Public Function Vauceri_ImportSerijskih(ByVal FirmaID As String, ByVal zagId As Integer, ByVal data() As Byte) As String
            Dim inValue As LineWin.CloudRMServisi4.Vauceri_ImportSerijskihRequest = New LineWin.CloudRMServisi4.Vauceri_ImportSerijskihRequest()
            inValue.FirmaID = FirmaID
            inValue.zagId = zagId
            inValue.data = data
            Dim retVal As LineWin.CloudRMServisi4.Vauceri_ImportSerijskihResponse = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).Vauceri_ImportSerijskih(inValue)
            Return retVal.Vauceri_ImportSerijskihResult
        End Function

        ''' <summary>
        ''' zaGOdinu is an Integer and, together with FirmaID, the only input.
        ''' </summary>
        Public Function PopulateGridCijelogRobnog(ByVal FirmaID As String, ByVal zaGOdinu As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.PopulateGridCijelogRobnog
            Return MyBase.Channel.PopulateGridCijelogRobnog(FirmaID, zaGOdinu)
        End Function

        ''' <summary>
        ''' sMessage is ByRef and receives the service's text alongside the DataSet. OdDat and DoDat
        ''' are sent unchanged, without any check on their order.
        ''' </summary>
        Public Function Popust_PopulateGrid(ByVal FirmaID As String, ByVal VS As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Popust_PopulateGrid
            Return MyBase.Channel.Popust_PopulateGrid(FirmaID, VS, OdDat, DoDat, sMessage)
        End Function

        ''' <summary>
        ''' Partial counterpart of FEFOUnion, with the same FirmaID and zagID arguments and a String
        ''' reply.
        ''' </summary>
        Public Function FEFOUnion_Parcijalno(ByVal FirmaID As String, ByVal zagID As Integer) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.FEFOUnion_Parcijalno
            Return MyBase.Channel.FEFOUnion_Parcijalno(FirmaID, zagID)
        End Function

        ''' <summary>
        ''' Partial counterpart of FEFOUnion_Prijenosnice, with the same arguments and reply type.
        ''' </summary>
        Public Function FEFOUnion_Prijenosnice_Parcijalno(ByVal FirmaID As String, ByVal zagID As Integer) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.FEFOUnion_Prijenosnice_Parcijalno
            Return MyBase.Channel.FEFOUnion_Prijenosnice_Parcijalno(FirmaID, zagID)
        End Function

        ''' <summary>
        ''' Sends the DataSet whole and returns the String reply. Size quotas apply just as for the
        ''' other DataSet uploads.
        ''' </summary>
        Public Function ImportExcelIPI(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.ImportExcelIPI
            Return MyBase.Channel.ImportExcelIPI(FirmaID, DS)
        End Function

        ''' <summary>
        ''' Message-contract form, which uses the InvStanjaReq and InvStanjaResp classes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Inventure_SpajanjeSifriAzuriranjeStanjaNew(ByVal request As LineWin.CloudRMServisi4.InvStanjaReq) As LineWin.CloudRMServisi4.InvStanjaResp Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Inventure_SpajanjeSifriAzuriranjeStanjaNew
            Return MyBase.Channel.Inventure_SpajanjeSifriAzuriranjeStanjaNew(request)
        End Function

        ''' <summary>
        ''' Returns a DataTable rather than a DataSet, taken from the response's newDT field.
        ''' sMessage carries OutAttribute, so it is output only.
        ''' </summary>
        Public Function Inventure_SpajanjeSifriAzuriranjeStanjaNew(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal VS As Integer, ByVal NaDan As Date, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi4.InvStanjaReq = New LineWin.CloudRMServisi4.InvStanjaReq()
            inValue.FirmaID = FirmaID
            inValue.SkladID = SkladID
            inValue.VS = VS
            inValue.NaDan = NaDan
            Dim retVal As LineWin.CloudRMServisi4.InvStanjaResp = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).Inventure_SpajanjeSifriAzuriranjeStanjaNew(inValue)
            sMessage = retVal.sMessage
            Return retVal.newDT
        End Function

        ''' <summary>
        ''' Message-contract form of the save, which returns the same SnimiOdgovor type the voucher
        ''' saves use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Inventure_SpajanjeSifriAzuriranjeStanjaSave(ByVal request As LineWin.CloudRMServisi4.InventuraSnimanje) As LineWin.CloudRMServisi4.SnimiOdgovor Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Inventure_SpajanjeSifriAzuriranjeStanjaSave
            Return MyBase.Channel.Inventure_SpajanjeSifriAzuriranjeStanjaSave(request)
        End Function

        ''' <summary>
        ''' saveDT goes inside InventuraSnimanje. A DataTable needs a TableName to be serialized
        ''' over WCF, so a table built without one fails when the request is sent. The result is
        ''' newID, and sOdgovor is output only.
        ''' </summary>
        Public Function Inventure_SpajanjeSifriAzuriranjeStanjaSave(ByVal FirmaID As String, ByVal saveDT As System.Data.DataTable, ByVal ZagID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudRMServisi4.InventuraSnimanje = New LineWin.CloudRMServisi4.InventuraSnimanje()
            inValue.FirmaID = FirmaID
            inValue.saveDT = saveDT
            inValue.ZagID = ZagID
            Dim retVal As LineWin.CloudRMServisi4.SnimiOdgovor = CType(Me, LineWin.CloudRMServisi4.ICloudRMServisi4).Inventure_SpajanjeSifriAzuriranjeStanjaSave(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.newID
        End Function

        ''' <summary>
        ''' vs, vd and dolaznoSkladiste are Shorts, while zagID is an Integer.
        ''' </summary>
        Public Function Kalkulacije_KreiranjePoCarinskimTarifama(ByVal FirmaID As String, ByVal zagID As Integer, ByVal vs As Short, ByVal vd As Short, ByVal dolaznoSkladiste As Short) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Kalkulacije_KreiranjePoCarinskimTarifama
            Return MyBase.Channel.Kalkulacije_KreiranjePoCarinskimTarifama(FirmaID, zagID, vs, vd, dolaznoSkladiste)
        End Function

        ''' <summary>
        ''' zagID is a String here, unlike the Integer zagID in the other calls, so an Integer key
        ''' must be converted to text before calling.
        ''' </summary>
        Public Function Kalkulacije_DodajSerBr_kaoUCD_naSveArtikle(ByVal FirmaID As String, ByVal zagID As String) As String Implements LineWin.CloudRMServisi4.ICloudRMServisi4.Kalkulacije_DodajSerBr_kaoUCD_naSveArtikle
            Return MyBase.Channel.Kalkulacije_DodajSerBr_kaoUCD_naSveArtikle(FirmaID, zagID)
        End Function
    End Class
End Namespace
