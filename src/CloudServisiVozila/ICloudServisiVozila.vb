' Declares a WCF service contract in which each method is one request-reply SOAP operation,
' identified by explicit Action and ReplyAction strings, so a proxy or ChannelFactory built on
' this interface turns a call into a request message and waits for the reply. Every operation
' except Prijenosnica_StavkeOdIstorijeVozila takes a FirmaID string first, and most are grouped by
' a shared name prefix with matching PopulateGrid, Load, Snimi and Brisi members. Results come
' back mostly as DataSet, String or Integer values, and several operations also return data
' through ByRef parameters, which WCF carries in both the request and the reply. Option Strict On
' forbids implicit narrowing, which matters because parameters such as VS are Short in some
' signatures and Integer in others.
Option Strict On
Option Explicit On


Namespace CloudServisiVozila
    
    ''' <summary>
    ''' ConfigurationName fixes the contract name that endpoint entries in the application
    ''' configuration must use, so renaming or moving the interface keeps that lookup working, while
    ''' editing the string breaks it. The service dispatches on the Action values, and with no Name
    ''' set the method and parameter names become element names in the message body, so changing any
    ''' of them stops the messages from matching the service. No operation sets IsOneWay, so every
    ''' call, Subs included, blocks for a reply, and service faults surface as exceptions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudServisiVozila.ICloudServisiVozila")>  _
    Public Interface ICloudServisiVozila
        
        ''' <summary>
        ''' Listing call that takes only FirmaID and returns a whole DataSet, a shape repeated by
        ''' the other PopulateGrid lookups. A DataSet crosses the wire as XML along with its schema,
        ''' so large results increase message size, and the binding's maximum received message size
        ''' must allow for them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Postavke_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Postavke_PopulateGridResponse")>  _
        Function Postavke_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Postavke_Load", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Postavke_LoadResponse")>  _
        Function Postavke_Load(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' The three Short arguments are Short on the wire, so under Option Strict a caller holding
        ''' Integer values must convert with CShort. For example, CShort(40000) throws
        ''' OverflowException because Short ends at 32767.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Postavke_Snimi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Postavke_SnimiResponse")>  _
        Function Postavke_Snimi(ByVal FirmaID As String, ByVal SklVel As Short, ByVal SklMal As Short, ByVal SklStari As Short, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Delete calls in the contract return a String and take FirmaID plus a key, which is an
        ''' Integer ID here but a Naziv string for Normativi_Brisi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Postavke_Brisi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Postavke_BrisiResponse")>  _
        Function Postavke_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Normativi_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Normativi_PopulateGridResponse")>  _
        Function Normativi_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Normativi_LoadStavke", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Normativi_LoadStavkeResponse")>  _
        Function Normativi_LoadStavke(ByVal FirmaID As String, ByVal Naziv As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Through a WCF channel, DSStavke is serialized into the request, so changes the service
        ''' makes to it do not appear in the caller's DataSet. Normativi_LoadStavke and
        ''' Normativi_Brisi are keyed by the same FirmaID and Naziv pair rather than an Integer ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Normativi_Snimi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Normativi_SnimiResponse")>  _
        Function Normativi_Snimi(ByVal FirmaID As String, ByVal Naziv As String, ByVal DSStavke As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Normativi_Brisi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Normativi_BrisiResponse")>  _
        Function Normativi_Brisi(ByVal FirmaID As String, ByVal Naziv As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Karoserija_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Karoserija_PopulateGridResponse")>  _
        Function Karoserija_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Karoserija_Brisi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Karoserija_BrisiResponse")>  _
        Function Karoserija_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Unlike the String-returning Snimi calls, Karoserija_Snimi and VrsteVozila_Snimi return
        ''' an Integer and carry an IsNew Boolean beside the ID. Both values are sent to the service
        ''' as separate arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Karoserija_Snimi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Karoserija_SnimiResponse")>  _
        Function Karoserija_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Naziv As String, ByVal IsNew As Boolean) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/VrsteVozila_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudServisiVozila/VrsteVozila_PopulateGridResponse")>  _
        Function VrsteVozila_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/VrsteVozila_Brisi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/VrsteVozila_BrisiResponse")>  _
        Function VrsteVozila_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/VrsteVozila_Snimi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/VrsteVozila_SnimiResponse")>  _
        Function VrsteVozila_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Naziv As String, ByVal IsNew As Boolean) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/MarkeVozila_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudServisiVozila/MarkeVozila_PopulateGridResponse")>  _
        Function MarkeVozila_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Vozila_PopulateGrid is the only listing call that returns Byte() instead of a DataSet.
        ''' The contract fixes only the array type, so the caller must decode the bytes itself. In a
        ''' text-encoded SOAP message the array travels as base64, where 3000 bytes become 4000
        ''' characters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Vozila_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Vozila_PopulateGridResponse")>  _
        Function Vozila_PopulateGrid(ByVal FirmaID As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Vozila_PopulateGrid_Row", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Vozila_PopulateGrid_RowResponse")>  _
        Function Vozila_PopulateGrid_Row(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Vozila_PopulateMarka", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Vozila_PopulateMarkaResponse")>  _
        Function Vozila_PopulateMarka(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Vozila_PopulateOblik", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Vozila_PopulateOblikResponse")>  _
        Function Vozila_PopulateOblik(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Vozila_PopulateVrsta", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Vozila_PopulateVrstaResponse")>  _
        Function Vozila_PopulateVrsta(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Vozila_Load", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Vozila_LoadResponse")>  _
        Function Vozila_Load(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' sMessage is ByRef, so its current value is sent in the request and the value in the
        ''' reply is written back into the caller's variable, alongside the Integer return.
        ''' ID_MinusJedanNovi, like every parameter name here, is a body element name and cannot be
        ''' renamed on one side only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Vozila_Snimi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Vozila_SnimiResponse")>  _
        Function Vozila_Snimi(ByVal FirmaID As String, ByVal ID_MinusJedanNovi As Integer, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Vozila_Brisi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Vozila_BrisiResponse")>  _
        Function Vozila_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' VS and StatusNaloga are Short here, while Nalozi_DajMiNoviBroj and Nalozi_Stanje take VS
        ''' As Integer. An Integer VS therefore needs CShort before this call, while a Short VS
        ''' widens to Integer with no cast.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_PopulateGrid_Zag", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_PopulateGrid_ZagResponse")>  _
        Function Nalozi_PopulateGrid_Zag(ByVal FirmaID As String, ByVal VS As Short, ByVal StatusNaloga As Short, ByVal ObjekatID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_PopulateGrid_Sta", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_PopulateGrid_StaResponse")>  _
        Function Nalozi_PopulateGrid_Sta(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_DajMiNoviBroj", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_DajMiNoviBrojResponse")>  _
        Function Nalozi_DajMiNoviBroj(ByVal FirmaID As String, ByVal Godina As Integer, ByVal VS As Integer, ByVal ObjekatID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_LoadZag", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_LoadZagResponse")>  _
        Function Nalozi_LoadZag(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Nalozi_GetVozilo and Nalozi_GetVoziloByTablica share the same seven ByRef outputs but
        ''' differ in key and result: this one takes an Integer AutoID and returns a String, while
        ''' the other takes a Tablica string and returns an Integer. Each ByRef value is sent as
        ''' well as received. rfZadnjiServis is a Date, so it is always sent, carrying the type's
        ''' default value if never set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_GetVozilo", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_GetVoziloResponse")>  _
        Function Nalozi_GetVozilo(ByVal FirmaID As String, ByVal AutoID As Integer, ByRef rfVoziloOpis As String, ByRef rfKupacSifra As String, ByRef rfKupacNaziv As String, ByRef rfVozac As String, ByRef rfServisna As String, ByRef rfZadnjiServis As Date, ByRef rfNeuradjeno As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_GetVoziloByTablica", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_GetVoziloByTablicaResponse")>  _
        Function Nalozi_GetVoziloByTablica(ByVal FirmaID As String, ByVal Tablica As String, ByRef rfVoziloOpis As String, ByRef rfKupacSifra As String, ByRef rfKupacNaziv As String, ByRef rfVozac As String, ByRef rfServisna As String, ByRef rfZadnjiServis As Date, ByRef rfNeuradjeno As String) As Integer
        
        ''' <summary>
        ''' Nalozi_SaveZag takes ObjekatID as a separate argument beside the DataSet, while
        ''' Nalozi_SaveSta takes only its StaID and DataSet. Both return an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_SaveZag", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_SaveZagResponse")>  _
        Function Nalozi_SaveZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal ObjekatID As Integer) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_SaveSta", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_SaveStaResponse")>  _
        Function Nalozi_SaveSta(ByVal FirmaID As String, ByVal StaID As Integer, ByVal DS As System.Data.DataSet) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_BrisiZag", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_BrisiZagResponse")>  _
        Function Nalozi_BrisiZag(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_BrisiSta", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_BrisiStaResponse")>  _
        Function Nalozi_BrisiSta(ByVal FirmaID As String, ByVal StaID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_LoadSta", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_LoadStaResponse")>  _
        Function Nalozi_LoadSta(ByVal FirmaID As String, ByVal StaID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/MarkeVozila_Snimi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/MarkeVozila_SnimiResponse")>  _
        Function MarkeVozila_Snimi(ByVal FirmaID As String, ByVal MarkaID As Integer, ByVal Naziv As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/TipVozila_Snimi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/TipVozila_SnimiResponse")>  _
        Function TipVozila_Snimi(ByVal FirmaID As String, ByVal MarkaID As Integer, ByVal TipID As Integer, ByVal Naziv As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/ModelVozila_Snimi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/ModelVozila_SnimiResponse")>  _
        Function ModelVozila_Snimi(ByVal FirmaID As String, ByVal TipID As Integer, ByVal ModelID As Integer, ByVal Naziv As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/MarkeVozila_Brisi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/MarkeVozila_BrisiResponse")>  _
        Function MarkeVozila_Brisi(ByVal FirmaID As String, ByVal MarkaID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/TipVozila_Brisi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/TipVozila_BrisiResponse")>  _
        Function TipVozila_Brisi(ByVal FirmaID As String, ByVal TipID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/ModelVozila_Brisi", ReplyAction:="http://tempuri.org/ICloudServisiVozila/ModelVozila_BrisiResponse")>  _
        Function ModelVozila_Brisi(ByVal FirmaID As String, ByVal ModelID As Integer) As String
        
        ''' <summary>
        ''' The IzNormativa and IzPrijenosnica groups each pair a PopulateGRID listing with a
        ''' Kreiraj call. Only the IzPrijenosnica listing takes VS and ObjekatID, and both Kreiraj
        ''' calls take a Short VS and a SaBrisanjem Boolean and return a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_IzNormativa_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_IzNormativa_PopulateGRIDResponse")>  _
        Function Nalozi_IzNormativa_PopulateGRID(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_IzNormativa_Kreiraj", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_IzNormativa_KreirajResponse")>  _
        Function Nalozi_IzNormativa_Kreiraj(ByVal FirmaID As String, ByVal TemNaziv As String, ByVal ZagID As Integer, ByVal VS As Short, ByVal SaBrisanjem As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_IzPrijenosnica_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_IzPrijenosnica_PopulateGRIDResponse")>  _
        Function Nalozi_IzPrijenosnica_PopulateGRID(ByVal FirmaID As String, ByVal VS As Short, ByVal ObjekatID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_IzPrijenosnica_Kreiraj", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_IzPrijenosnica_KreirajResponse")>  _
        Function Nalozi_IzPrijenosnica_Kreiraj(ByVal FirmaID As String, ByVal ZagIDPri As Integer, ByVal ZagIDRN As Integer, ByVal VS As Short, ByVal SaBrisanjem As Boolean) As String
        
        ''' <summary>
        ''' Although Nalozi_Arhiviraj is a Sub, it does not set IsOneWay, so it still has a
        ''' ReplyAction. The caller waits for the empty reply, and a service fault still reaches it
        ''' as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_Arhiviraj", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_ArhivirajResponse")>  _
        Sub Nalozi_Arhiviraj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal FazID As Integer)
        
        ''' <summary>
        ''' The three ByRef values come back as Integer here, while GetDefinicijeSkladista returns
        ''' its three as Short and Postavke_Snimi sends three Shorts. Passing a report value into
        ''' either Short slot needs CShort, which throws OverflowException above 32767 or below
        ''' -32768.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Report_RadniNalog", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Report_RadniNalogResponse")>  _
        Function Report_RadniNalog(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Izdatnica_Nula_RN As Integer, ByVal Jezik As String, ByVal ObjekatID As Integer, ByRef SkladVel As Integer, ByRef SkladMal As Integer, ByRef SkladRD As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' GetDefinicijeSkladista is a Sub whose only results are its three ByRef Shorts. ObjekatID
        ''' comes after them, so positional calls must keep this order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/GetDefinicijeSkladista", ReplyAction:="http://tempuri.org/ICloudServisiVozila/GetDefinicijeSkladistaResponse")>  _
        Sub GetDefinicijeSkladista(ByVal FirmaID As String, ByRef VelSklad As Short, ByRef MalSklad As Short, ByRef RDSklad As Short, ByVal ObjekatID As Integer)
        
        ''' <summary>
        ''' A Date argument cannot be Nothing in the message, because Nothing assigned to a Date
        ''' becomes the type's default value. sMessage comes back through ByRef next to the returned
        ''' DataSet, as in Report_KontrolniIzvjestaj, Report_HistorijaVozila and TUSReport.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Report_PeriodicniIzvjestaj", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Report_PeriodicniIzvjestajResponse")>  _
        Function Report_PeriodicniIzvjestaj(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Integer, ByVal ObjekatID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Report_KontrolniIzvjestaj", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Report_KontrolniIzvjestajResponse")>  _
        Function Report_KontrolniIzvjestaj(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Report_HistorijaVozila", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Report_HistorijaVozilaResponse")>  _
        Function Report_HistorijaVozila(ByVal FirmaID As String, ByVal AutoID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/TUSReport", ReplyAction:="http://tempuri.org/ICloudServisiVozila/TUSReportResponse")>  _
        Function TUSReport(ByVal FirmaID As String, ByVal NaDan As Date, ByVal NaDanPre As Date, ByVal ObjekatID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/SpisakUgradjenihDijelovaIzIstorije", ReplyAction:="http://tempuri.org/ICloudServisiVozila/SpisakUgradjenihDijelovaIzIstorijeResponse")>  _
        Function SpisakUgradjenihDijelovaIzIstorije(ByVal FirmaID As String, ByVal brojSasije As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is the one operation without a FirmaID argument. All inputs travel inside
        ''' PrijenosniceRequest and all outputs inside ServisiResponse, so adding data to this
        ''' exchange changes those types rather than this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Prijenosnica_StavkeOdIstorijeVozila", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Prijenosnica_StavkeOdIstorijeVozilaResponse")>  _
        Function Prijenosnica_StavkeOdIstorijeVozila(ByVal request As PrijenosniceRequest) As ServisiResponse
        
        ''' <summary>
        ''' Nalozi_Stanje returns a Decimal, which holds decimal fractions exactly where a Double
        ''' would round them, and sMessage comes back through ByRef. VS is Integer here, matching
        ''' Nalozi_DajMiNoviBroj but not the Short VS of Nalozi_PopulateGrid_Zag,
        ''' Nalozi_IzPrijenosnica_PopulateGRID and both Kreiraj calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudServisiVozila/Nalozi_Stanje", ReplyAction:="http://tempuri.org/ICloudServisiVozila/Nalozi_StanjeResponse")>  _
        Function Nalozi_Stanje(ByVal FirmaID As String, ByVal ObjekatID As Integer, ByVal Sifra As String, ByVal VS As Integer, ByVal Datum As Date, ByRef sMessage As String) As Decimal
        
    End Interface
    
End Namespace
