' Exposes a typed client for a remote service contract whose operations take plain values or whole
' DataSets and return a string, an integer, a DataSet or a byte array. Each contract method passes
' its arguments straight to the channel that the ClientBase parent builds from the chosen
' endpoint, and returns whatever comes back. ByRef message strings and flags flow back to the
' caller the same way. Four operations travel as request and response message objects; for each, a
' plain overload packs the arguments into a request, calls the contract method through the
' interface and unpacks the reply. A client instance opens its channel on first use and cannot be
' reused once it faults, so a new instance is needed after a communication failure.
Namespace CloudSifrarnici2

    ''' <summary>
    ''' The class both inherits ClientBase typed on the contract and implements that contract, so
    ''' every Implements member maps one to one onto an interface operation. DebuggerStepThrough
    ''' makes the debugger step over these forwarding bodies instead of stopping inside them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class CloudSifrarnici2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici2.ICloudSifrarnici2)
        Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2

        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration; ClientBase
        ''' throws if configuration holds no such endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Looks up the named endpoint in configuration, so the name must match an endpoint element
        ''' declared for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Binding and behaviors come from the named endpoint, while the string replaces its
        ''' address; the string must parse as a valid URI or construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress object can also carry identity and
        ''' headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Reads no configuration at all: binding and address are supplied entirely in code, so the
        ''' binding must match what the service endpoint expects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' sMessage is ByRef: its current value goes out with the call and the value from the reply
        ''' overwrites the caller's variable. The Integer result is returned unchanged.
        ''' </summary>
        Public Function PromjenaSifre_Stalna(ByVal Firma As String, ByVal NovaSifra As String, ByVal StaraSifra As String, ByVal UpdatePostojeceg As Short, ByRef sMessage As String) As Integer Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.PromjenaSifre_Stalna
            Return MyBase.Channel.PromjenaSifre_Stalna(Firma, NovaSifra, StaraSifra, UpdatePostojeceg, sMessage)
        End Function

        ''' <summary>
        ''' The DataSet comes back deserialized from the reply; nothing is filtered or checked
        ''' locally.
        ''' </summary>
        Public Function Politike_Print_CBONaziv(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Politike_Print_CBONaziv
            Return MyBase.Channel.Politike_Print_CBONaziv(FirmaID)
        End Function

        ''' <summary>
        ''' OdDat and DoDat are forwarded as given; no check here that OdDat is not later than
        ''' DoDat.
        ''' </summary>
        Public Function Politike_Print(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Naziv As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Politike_Print
            Return MyBase.Channel.Politike_Print(FirmaID, OdDat, DoDat, Naziv, sMessage)
        End Function

        ''' <summary>
        ''' Fifteen arguments are passed by position, and several share a type, so swapping two of
        ''' them, for example xNC and xVPC, still compiles but sends the wrong values; keep this
        ''' call in the interface's parameter order.
        ''' </summary>
        Public Function Politike_SydaVel(ByVal FirmaID As String, ByVal xPartnerID As String, ByVal xSifra As String, ByVal xDatum As Date, ByVal XTipPartnera As String, ByVal xProizvodjac As String, ByVal xMarka As String, ByVal xGrupa As String, ByVal xRang As String, ByVal xKupacDobavljac As Integer, ByVal xVS As Integer, ByVal xSklad As Integer, ByVal xNC As Decimal, ByVal xVPC As Decimal, ByVal bForceMarza As Boolean) As System.Data.DataSet Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Politike_SydaVel
            Return MyBase.Channel.Politike_SydaVel(FirmaID, xPartnerID, xSifra, xDatum, XTipPartnera, xProizvodjac, xMarka, xGrupa, xRang, xKupacDobavljac, xVS, xSklad, xNC, xVPC, bForceMarza)
        End Function

        ''' <summary>
        ''' The whole DataSet is serialized into one message, so a large sheet is bound by the
        ''' binding's message size quotas and can fail with a communication exception that faults
        ''' the client.
        ''' </summary>
        Public Function Artikli_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Artikli_ImportExcel
            Return MyBase.Channel.Artikli_ImportExcel(FirmaID, DS)
        End Function

        ''' <summary>
        ''' SkladID and VS are Integer here, while the newer Cjenovnik_ImportExcel_Novi takes VS as
        ''' Short.
        ''' </summary>
        Public Function Cjenovnik_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal SkladID As Integer, ByVal VS As Integer, ByVal Isprazni As Boolean) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Cjenovnik_ImportExcel
            Return MyBase.Channel.Cjenovnik_ImportExcel(FirmaID, DS, SkladID, VS, Isprazni)
        End Function

        ''' <summary>
        ''' saBrisanjem is forwarded unchanged; the returned string is handed back without
        ''' inspection.
        ''' </summary>
        Public Function Konta_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal saBrisanjem As Boolean) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Konta_ImportExcel
            Return MyBase.Channel.Konta_ImportExcel(FirmaID, DS, saBrisanjem)
        End Function

        ''' <summary>
        ''' All five arguments, including the Integer Vrsta, go through unchanged; the client does
        ''' no validation of names.
        ''' </summary>
        Public Function Artikli_PromjeniNaziv(ByVal FirmaID As String, ByVal IzNaziva As String, ByVal UNaziv As String, ByVal Vrsta As Integer, ByVal Prijenos As String) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Artikli_PromjeniNaziv
            Return MyBase.Channel.Artikli_PromjeniNaziv(FirmaID, IzNaziva, UNaziv, Vrsta, Prijenos)
        End Function

        ''' <summary>
        ''' Takes only the FirmaID, so the call's effect is scoped entirely by that value.
        ''' </summary>
        Public Function Politike_ObrsiSveIstekle(ByVal FirmaID As String) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Politike_ObrsiSveIstekle
            Return MyBase.Channel.Politike_ObrsiSveIstekle(FirmaID)
        End Function

        ''' <summary>
        ''' porukaLoga travels with the DataSet as a separate string argument.
        ''' </summary>
        Public Function MojaFirma_SnimiGodine(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal porukaLoga As String) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.MojaFirma_SnimiGodine
            Return MyBase.Channel.MojaFirma_SnimiGodine(FirmaID, xDS, porukaLoga)
        End Function

        Public Function Stalna_AzurirajLokaciju(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Stalna_AzurirajLokaciju
            Return MyBase.Channel.Stalna_AzurirajLokaciju(FirmaID, DS)
        End Function

        ''' <summary>
        ''' Firma and Sifra are forwarded as given; an empty Sifra is not rejected here.
        ''' </summary>
        Public Function Brisi_Stalno_sa_Karticom(ByVal Firma As String, ByVal Sifra As String) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Brisi_Stalno_sa_Karticom
            Return MyBase.Channel.Brisi_Stalno_sa_Karticom(Firma, Sifra)
        End Function

        ''' <summary>
        ''' Both Short flags are ByRef, so after the call the caller's variables hold whatever
        ''' values the reply carried, replacing what was passed in.
        ''' </summary>
        Public Function NabavneCijene_TekuceStanje(ByVal FirmaID As String, ByRef isZadnja As Short, ByRef isZabraniCrverno As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.NabavneCijene_TekuceStanje
            Return MyBase.Channel.NabavneCijene_TekuceStanje(FirmaID, isZadnja, isZabraniCrverno)
        End Function

        ''' <summary>
        ''' MetodNC is a Short, so an Integer value must be narrowed with CShort by the caller when
        ''' Option Strict is on.
        ''' </summary>
        Public Function NabavneCijene_PromjeniMetodNC(ByVal FirmaID As String, ByVal MetodNC As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.NabavneCijene_PromjeniMetodNC
            Return MyBase.Channel.NabavneCijene_PromjeniMetodNC(FirmaID, MetodNC)
        End Function

        ''' <summary>
        ''' Takes the same flag that NabavneCijene_TekuceStanje returns ByRef, so a read then a
        ''' change can use one variable.
        ''' </summary>
        Public Function NabavneCijene_PromjeniZabraniCrveno(ByVal FirmaID As String, ByVal isZabraniCrverno As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.NabavneCijene_PromjeniZabraniCrveno
            Return MyBase.Channel.NabavneCijene_PromjeniZabraniCrveno(FirmaID, isZabraniCrverno)
        End Function

        ''' <summary>
        ''' The _Novi import variants add a Short Nacin that is forwarded unchanged; nothing here
        ''' restricts its range.
        ''' </summary>
        Public Function Artikli_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Artikli_ImportExcel_Novi
            Return MyBase.Channel.Artikli_ImportExcel_Novi(FirmaID, DS, Nacin)
        End Function

        ''' <summary>
        ''' Here both Nacin and VS are Short, unlike the Integer VS of Cjenovnik_ImportExcel.
        ''' </summary>
        Public Function Cjenovnik_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short, ByVal VS As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Cjenovnik_ImportExcel_Novi
            Return MyBase.Channel.Cjenovnik_ImportExcel_Novi(FirmaID, DS, Nacin, VS)
        End Function

        Public Function Partneri_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Partneri_ImportExcel_Novi
            Return MyBase.Channel.Partneri_ImportExcel_Novi(FirmaID, DS, Nacin)
        End Function

        ''' <summary>
        ''' Vrsta is Short here but Integer in Artikli_PromjeniNaziv, so callers cannot share one
        ''' variable type between them under Option Strict.
        ''' </summary>
        Public Function Politike_ObrisiPoNazivu(ByVal FirmaID As String, ByVal Naziv As String, ByVal Vrsta As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Politike_ObrisiPoNazivu
            Return MyBase.Channel.Politike_ObrisiPoNazivu(FirmaID, Naziv, Vrsta)
        End Function

        Public Function StalnaSredstva_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.StalnaSredstva_ImportExcel_Novi
            Return MyBase.Channel.StalnaSredstva_ImportExcel_Novi(FirmaID, DS, Nacin)
        End Function

        ''' <summary>
        ''' ZagID is an Integer passed alongside the DataSet rather than stored in it.
        ''' </summary>
        Public Function NormativStavke_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ZagID As Integer) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.NormativStavke_ImportExcel_Novi
            Return MyBase.Channel.NormativStavke_ImportExcel_Novi(FirmaID, DS, ZagID)
        End Function

        Public Function tbrNeRealSta_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ZagID As Integer) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.tbrNeRealSta_ImportExcel_Novi
            Return MyBase.Channel.tbrNeRealSta_ImportExcel_Novi(FirmaID, DS, ZagID)
        End Function

        ''' <summary>
        ''' Takes no Nacin, unlike most other _Novi imports.
        ''' </summary>
        Public Function SSMaster_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.SSMaster_ImportExcel_Novi
            Return MyBase.Channel.SSMaster_ImportExcel_Novi(FirmaID, DS)
        End Function

        Public Function ArtikliGrupe_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.ArtikliGrupe_ImportExcel_Novi
            Return MyBase.Channel.ArtikliGrupe_ImportExcel_Novi(FirmaID, DS, Nacin)
        End Function

        ''' <summary>
        ''' NizPLUs is sent as one string; whatever list format it carries is built by the caller,
        ''' and nothing is split or checked here.
        ''' </summary>
        Public Function Artikli_DeaktiviranSelektirane(ByVal FirmaID As String, ByVal NizPLUs As String) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Artikli_DeaktiviranSelektirane
            Return MyBase.Channel.Artikli_DeaktiviranSelektirane(FirmaID, NizPLUs)
        End Function

        Public Function ShemeKnjizenja_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.ShemeKnjizenja_ImportExcel_Novi
            Return MyBase.Channel.ShemeKnjizenja_ImportExcel_Novi(FirmaID, DS, Nacin)
        End Function

        ''' <summary>
        ''' IDS is likewise a single string that the client forwards without parsing.
        ''' </summary>
        Public Function Brisi_Politike_Multiple(ByVal Firma As String, ByVal IDS As String) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Brisi_Politike_Multiple
            Return MyBase.Channel.Brisi_Politike_Multiple(Firma, IDS)
        End Function

        ''' <summary>
        ''' Returns a DataSet and also writes the reply's sMessage into the caller's variable.
        ''' </summary>
        Public Function Partner_Doc_PopulateDG(ByVal FirmaID As String, ByVal PartnerID As String, ByVal PartnerPLU As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Partner_Doc_PopulateDG
            Return MyBase.Channel.Partner_Doc_PopulateDG(FirmaID, PartnerID, PartnerPLU, sMessage)
        End Function

        Public Function Partner_Doc_Delete(ByVal FirmaID As String, ByVal Naziv As String, ByVal PartnerPLU As Integer) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Partner_Doc_Delete
            Return MyBase.Channel.Partner_Doc_Delete(FirmaID, Naziv, PartnerPLU)
        End Function

        ''' <summary>
        ''' Message-contract form of the operation; EditorBrowsable Advanced hides it from default
        ''' IntelliSense lists so callers reach for the plain overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Partner_Doc_View(ByVal request As LineWin.CloudSifrarnici2.Partner_Doc_ViewRequest) As LineWin.CloudSifrarnici2.Partner_Doc_ViewResponse Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Partner_Doc_View
            Return MyBase.Channel.Partner_Doc_View(request)
        End Function

        ''' <summary>
        ''' Builds the request from the arguments, including the caller's current sMessage, and
        ''' copies sMessage back only after the reply arrives, so if the call throws the caller's
        ''' variable keeps its old value.
        ''' </summary>
        Public Function Partner_Doc_View(ByVal FirmaID As String, ByVal Name As String, ByVal PLU As Integer, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudSifrarnici2.Partner_Doc_ViewRequest = New LineWin.CloudSifrarnici2.Partner_Doc_ViewRequest()
            inValue.FirmaID = FirmaID
            inValue.Name = Name
            inValue.PLU = PLU
            inValue.sMessage = sMessage
            ' Casting Me to the interface routes the call through the Implements method above,
            ' which forwards the request object to the channel.
            Dim retVal As LineWin.CloudSifrarnici2.Partner_Doc_ViewResponse = CType(Me, LineWin.CloudSifrarnici2.ICloudSifrarnici2).Partner_Doc_View(inValue)
            sMessage = retVal.sMessage
            ' The byte array is returned as received; an empty or Nothing result is passed on
            ' unchanged.
            Return retVal.Partner_Doc_ViewResult
        End Function

        ''' <summary>
        ''' Message-contract form carrying the byte array; hidden from default IntelliSense in
        ''' favour of the plain overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Partner_Doc_New(ByVal request As LineWin.CloudSifrarnici2.Partner_Doc_NewRequest) As LineWin.CloudSifrarnici2.Partner_Doc_NewResponse Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Partner_Doc_New
            Return MyBase.Channel.Partner_Doc_New(request)
        End Function

        ''' <summary>
        ''' Doc is assigned into the request by reference, not copied, and the whole array is sent
        ''' in one message, so a file read in full is bound by the binding's size quotas. No
        ''' sMessage travels with this call.
        ''' </summary>
        Public Function Partner_Doc_New(ByVal FirmaID As String, ByVal PLU As Integer, ByVal FileName As String, ByVal Doc() As Byte) As String
            Dim inValue As LineWin.CloudSifrarnici2.Partner_Doc_NewRequest = New LineWin.CloudSifrarnici2.Partner_Doc_NewRequest()
            inValue.FirmaID = FirmaID
            inValue.PLU = PLU
            inValue.FileName = FileName
            inValue.Doc = Doc
            Dim retVal As LineWin.CloudSifrarnici2.Partner_Doc_NewResponse = CType(Me, LineWin.CloudSifrarnici2.ICloudSifrarnici2).Partner_Doc_New(inValue)
            Return retVal.Partner_Doc_NewResult
        End Function

        ''' <summary>
        ''' Takes only the FirmaID and DataSet, with no Nacin.
        ''' </summary>
        Public Function UgovoriOD_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.UgovoriOD_ImportExcel_Novi
            Return MyBase.Channel.UgovoriOD_ImportExcel_Novi(FirmaID, DS)
        End Function

        ''' <summary>
        ''' Mirrors Partner_Doc_PopulateDG with article identifiers; sMessage is written back the
        ''' same way.
        ''' </summary>
        Public Function Artikli_Doc_PopulateDG(ByVal FirmaID As String, ByVal ArtikalID As String, ByVal ArtikalPLU As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Artikli_Doc_PopulateDG
            Return MyBase.Channel.Artikli_Doc_PopulateDG(FirmaID, ArtikalID, ArtikalPLU, sMessage)
        End Function

        ''' <summary>
        ''' Message-contract form for the article document upload; hidden from default IntelliSense
        ''' like the partner version.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Artikli_Doc_New(ByVal request As LineWin.CloudSifrarnici2.Artikli_Doc_NewRequest) As LineWin.CloudSifrarnici2.Artikli_Doc_NewResponse Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Artikli_Doc_New
            Return MyBase.Channel.Artikli_Doc_New(request)
        End Function

        ''' <summary>
        ''' Same packing as Partner_Doc_New: the array goes in by reference and only the result
        ''' string is read from the reply.
        ''' </summary>
        Public Function Artikli_Doc_New(ByVal FirmaID As String, ByVal PLU As Integer, ByVal FileName As String, ByVal Doc() As Byte) As String
            Dim inValue As LineWin.CloudSifrarnici2.Artikli_Doc_NewRequest = New LineWin.CloudSifrarnici2.Artikli_Doc_NewRequest()
            inValue.FirmaID = FirmaID
            inValue.PLU = PLU
            inValue.FileName = FileName
            inValue.Doc = Doc
            Dim retVal As LineWin.CloudSifrarnici2.Artikli_Doc_NewResponse = CType(Me, LineWin.CloudSifrarnici2.ICloudSifrarnici2).Artikli_Doc_New(inValue)
            Return retVal.Artikli_Doc_NewResult
        End Function

        ''' <summary>
        ''' Message-contract form for fetching an article document's bytes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Artikli_Doc_View(ByVal request As LineWin.CloudSifrarnici2.Artikli_Doc_ViewRequest) As LineWin.CloudSifrarnici2.Artikli_Doc_ViewResponse Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Artikli_Doc_View
            Return MyBase.Channel.Artikli_Doc_View(request)
        End Function

        ''' <summary>
        ''' Sends the caller's sMessage out with the request and overwrites it from the reply only
        ''' on success, then returns the byte array.
        ''' </summary>
        Public Function Artikli_Doc_View(ByVal FirmaID As String, ByVal Name As String, ByVal PLU As Integer, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudSifrarnici2.Artikli_Doc_ViewRequest = New LineWin.CloudSifrarnici2.Artikli_Doc_ViewRequest()
            inValue.FirmaID = FirmaID
            inValue.Name = Name
            inValue.PLU = PLU
            inValue.sMessage = sMessage
            Dim retVal As LineWin.CloudSifrarnici2.Artikli_Doc_ViewResponse = CType(Me, LineWin.CloudSifrarnici2.ICloudSifrarnici2).Artikli_Doc_View(inValue)
            sMessage = retVal.sMessage
            Return retVal.Artikli_Doc_ViewResult
        End Function

        ''' <summary>
        ''' Naziv and PLU together are forwarded as the request's arguments; nothing is looked up
        ''' locally first.
        ''' </summary>
        Public Function Artikli_Doc_Delete(ByVal FirmaID As String, ByVal Naziv As String, ByVal PLU As Integer) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Artikli_Doc_Delete
            Return MyBase.Channel.Artikli_Doc_Delete(FirmaID, Naziv, PLU)
        End Function

        ''' <summary>
        ''' Takes a DataSet like the Excel imports; any parsing of its source happens before this
        ''' call.
        ''' </summary>
        Public Function Import_Racuna_XML(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Import_Racuna_XML
            Return MyBase.Channel.Import_Racuna_XML(FirmaID, DS)
        End Function

        ''' <summary>
        ''' Follows the same FirmaID, DataSet and Short Nacin shape as the other _Novi imports.
        ''' </summary>
        Public Function VrsteNaloga_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.VrsteNaloga_ImportExcel_Novi
            Return MyBase.Channel.VrsteNaloga_ImportExcel_Novi(FirmaID, DS, Nacin)
        End Function

        Public Function ObrJed_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.ObrJed_ImportExcel_Novi
            Return MyBase.Channel.ObrJed_ImportExcel_Novi(FirmaID, DS, Nacin)
        End Function

        ''' <summary>
        ''' MyTip is an Integer and sMessage is ByRef, so the caller receives both the DataSet and
        ''' the reply's message.
        ''' </summary>
        Public Function Kanali_PopulateGrid(ByVal Firma As String, ByVal MyTip As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Kanali_PopulateGrid
            Return MyBase.Channel.Kanali_PopulateGrid(Firma, MyTip, sMessage)
        End Function

        ''' <summary>
        ''' Same arguments as Kanali_PopulateGrid but a separate contract operation, so the two can
        ''' return different data sets.
        ''' </summary>
        Public Function Kanali_PopulateGridKanali(ByVal Firma As String, ByVal MyTip As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Kanali_PopulateGridKanali
            Return MyBase.Channel.Kanali_PopulateGridKanali(Firma, MyTip, sMessage)
        End Function

        ''' <summary>
        ''' Tip is a Short here while the grid calls take MyTip as Integer; isDodaj and Novi are
        ''' forwarded with the DataSet unchanged.
        ''' </summary>
        Public Function Kanali_Snimi(ByVal FirmaID As String, ByVal isDodaj As Boolean, ByVal Novi As String, ByVal Tip As Short, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici2.ICloudSifrarnici2.Kanali_Snimi
            Return MyBase.Channel.Kanali_Snimi(FirmaID, isDodaj, Novi, Tip, DS)
        End Function
    End Class
End Namespace
