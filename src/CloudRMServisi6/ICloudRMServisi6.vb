' Declares the client-side WCF service contract that a generated proxy or a ChannelFactory uses to
' call a remote service synchronously. Each method becomes one SOAP request-reply operation: the
' service identifies the request by its Action, and the client matches the reply by its
' ReplyAction. Most operations take a company identifier string first and return either a String
' or a System.Data.DataSet. No serializer attribute is applied, so WCF's default data-contract
' serializer builds the messages. Nothing here holds state between calls, and no call order is
' imposed.
Namespace CloudRMServisi6
    
    ''' <summary>
    ''' The generated-code marker means regenerating the service reference replaces any hand edits.
    ''' ConfigurationName must equal the contract named by the client endpoint in configuration, or
    ''' the channel cannot find its endpoint settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMServisi6.ICloudRMServisi6")>  _
    Public Interface ICloudRMServisi6
        
        ''' <summary>
        ''' The method name names the request wrapper element, and Action and ReplyAction are
        ''' matched on the wire. The service must publish the same values, so renaming the method or
        ''' changing either string breaks the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Snimi_NizFaktura_MenadzerIsporuke_ver4", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Snimi_NizFaktura_MenadzerIsporuke_ver4Response")>  _
        Function Snimi_NizFaktura_MenadzerIsporuke_ver4(ByVal FirmaID As String, ByVal nizID As String, ByVal oznaka As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/PredloziLotove_ZbirnaPrint_ver4", ReplyAction:="http://tempuri.org/ICloudRMServisi6/PredloziLotove_ZbirnaPrint_ver4Response")>  _
        Function PredloziLotove_ZbirnaPrint_ver4(ByVal FirmaID As String, ByVal nizID As String, ByVal naDan As Date) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/PopulateGrid_MenadzerLotova", ReplyAction:="http://tempuri.org/ICloudRMServisi6/PopulateGrid_MenadzerLotovaResponse")>  _
        Function PopulateGrid_MenadzerLotova(ByVal FirmaID As String, ByVal nizID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/PrintIzdatnica_Fazovi_Rokovi_ver4", ReplyAction:="http://tempuri.org/ICloudRMServisi6/PrintIzdatnica_Fazovi_Rokovi_ver4Response")>  _
        Function PrintIzdatnica_Fazovi_Rokovi_ver4(ByVal FirmaID As String, ByVal Fazovi As String, ByVal Title As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Pauk_RadniNalozi", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Pauk_RadniNaloziResponse")>  _
        Function Pauk_RadniNalozi(ByVal FirmaID As String, ByVal par() As ICloudRMServisi6RMZaglavlja) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Pauk_NarudzbeKupaca", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Pauk_NarudzbeKupacaResponse")>  _
        Function Pauk_NarudzbeKupaca(ByVal FirmaID As String, ByVal narID As Integer, ByVal par() As ICloudRMServisi6RMZaglavlja) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Pauk_NarudzbeDobavljacima", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Pauk_NarudzbeDobavljacimaResponse")>  _
        Function Pauk_NarudzbeDobavljacima(ByVal FirmaID As String, ByVal narID As Integer, ByVal par() As ICloudRMServisi6RMZaglavlja) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Pauk_StanjeArtikla", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Pauk_StanjeArtiklaResponse")>  _
        Function Pauk_StanjeArtikla(ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Integer, ByVal Datum As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Mape_Tacke", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Mape_TackeResponse")>  _
        Function Mape_Tacke(ByVal FirmaID As String, ByVal kolikoZadnjih As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Mape_Tacke_User", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Mape_Tacke_UserResponse")>  _
        Function Mape_Tacke_User(ByVal FirmaID As String, ByVal user As String, ByVal kolikoZadnjih As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Mape_Tacke_Datum", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Mape_Tacke_DatumResponse")>  _
        Function Mape_Tacke_Datum(ByVal FirmaID As String, ByVal odDatuma As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Mape_Tacke_User_Datum", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Mape_Tacke_User_DatumResponse")>  _
        Function Mape_Tacke_User_Datum(ByVal FirmaID As String, ByVal user As String, ByVal odDatuma As Date, ByVal doDatuma As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Mape_Tacke_komercijalista_Dani", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Mape_Tacke_komercijalista_DaniResponse")>  _
        Function Mape_Tacke_komercijalista_Dani(ByVal FirmaID As String, ByVal userName As String, ByVal odDatuma As Date, ByVal doDatuma As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Mape_LookupKomercijalista", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Mape_LookupKomercijalistaResponse")>  _
        Function Mape_LookupKomercijalista(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Mape_Pregled_Partnera", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Mape_Pregled_PartneraResponse")>  _
        Function Mape_Pregled_Partnera(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/GK_AnalizaRizikaPoGrupama", ReplyAction:="http://tempuri.org/ICloudRMServisi6/GK_AnalizaRizikaPoGrupamaResponse")>  _
        Function GK_AnalizaRizikaPoGrupama(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal sNizObrJedPLU As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal isPoDok As Boolean, ByVal GrupaDo1 As Short, ByVal GrupaDo2 As Short, ByVal GrupaDo3 As Short, ByVal GrupaDo4 As Short, ByRef sMsg As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/CD_AktivacijaArtikla_Cjenovnik", ReplyAction:="http://tempuri.org/ICloudRMServisi6/CD_AktivacijaArtikla_CjenovnikResponse")>  _
        Function CD_AktivacijaArtikla_Cjenovnik(ByVal request As CjenReq) As CjenResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/CD_PostavljanjeMinMax", ReplyAction:="http://tempuri.org/ICloudRMServisi6/CD_PostavljanjeMinMaxResponse")>  _
        Function CD_PostavljanjeMinMax(ByVal request As CjenDobavReq) As CjenDobavResp
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi6/Narudzbe_UF_PelroTro", ReplyAction:="http://tempuri.org/ICloudRMServisi6/Narudzbe_UF_PelroTroResponse")>  _
        Function Narudzbe_UF_PelroTro(ByVal FirmaID As String, ByVal zaglavlja() As ICloudRMServisi6NarZaglavlja) As String
    End Interface
    
End Namespace
