' Declares the client-side WCF contract for a remote web shop service that lists articles, groups,
' prices and partners, registers contacts, fills and closes baskets, and transfers them onward.
' Every operation is marked to use XmlSerializer instead of the default data contract serializer,
' so the many DataSet parameters and results are written as XML with their schema alongside the
' rows. All operations but DajArtikleIzGrupe_Kategorije take FirmaID first, so the caller must
' name the firm on each request. Basket calls are tied together only by the FirmaID, KorpaID and
' KupacID values the caller passes in.
Option Strict On
Option Explicit On


Namespace CloudWebShop
    
    ''' <summary>
    ''' A client endpoint in configuration must reference this contract by the ConfigurationName
    ''' string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudWebShop.ICloudWebShop")>  _
    Public Interface ICloudWebShop
        
        ''' <summary>
        ''' SupportFaults:=true makes XmlSerializer handle SOAP fault details as well. The same
        ''' attribute pair repeats on each operation below, and an operation added without it would
        ''' use the default data contract serializer on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/Artikli_Renvivo", ReplyAction:="http://tempuri.org/ICloudWebShop/Artikli_RenvivoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikli_Renvivo(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The method name, spelling included, also sets the request and response wrapper element
        ''' names. It must therefore stay exactly as the service defines it, even though the Action
        ''' is given explicitly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/ArtickliCijene_Renvivo", ReplyAction:="http://tempuri.org/ICloudWebShop/ArtickliCijene_RenvivoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArtickliCijene_Renvivo(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Kat_Grupa and Tip are passed through as they are; the contract sets no range for Tip, so
        ''' the service alone decides which values it accepts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/Artikli_KatGrupa", ReplyAction:="http://tempuri.org/ICloudWebShop/Artikli_KatGrupaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikli_KatGrupa(ByVal FirmaID As String, ByVal Kat_Grupa As String, ByVal Tip As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Unlike its neighbours, this call takes a single request object and no separate FirmaID.
        ''' Whatever selects the firm, if anything, travels inside ArtikliGrupaRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/DajArtikleIzGrupe_Kategorije", ReplyAction:="http://tempuri.org/ICloudWebShop/DajArtikleIzGrupe_KategorijeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajArtikleIzGrupe_Kategorije(ByVal request As LineWin.CloudWebShop.ArtikliGrupaRequest) As LineWin.CloudWebShop.ArtikliGrupaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/DajKategorijeGrupe", ReplyAction:="http://tempuri.org/ICloudWebShop/DajKategorijeGrupeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajKategorijeGrupe(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The article is selected by the Integer PLU, but the result is still a whole DataSet, so
        ''' callers read the row out of its tables.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/DajArtikal", ReplyAction:="http://tempuri.org/ICloudWebShop/DajArtikalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajArtikal(ByVal FirmaID As String, ByVal PLU As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/DajArtikleSolranor", ReplyAction:="http://tempuri.org/ICloudWebShop/DajArtikleSolranorResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajArtikleSolranor(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Contact details travel as separate strings plus the numeric town key iGradID. The
        ''' outcome comes back only as a String, so success or failure has to be read from its
        ''' content.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/RegistracijaNovogKontakta", ReplyAction:="http://tempuri.org/ICloudWebShop/RegistracijaNovogKontaktaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RegistracijaNovogKontakta(ByVal FirmaID As String, ByVal sIme As String, ByVal sPrezime As String, ByVal sEmail As String, ByVal sMobitel As String, ByVal sAdresa As String, ByVal iGradID As Integer, ByVal sNapomena As String) As String
        
        ''' <summary>
        ''' Because sMessage is ByRef, WCF sends its current value in the request and copies the
        ''' service's value from the reply back into the caller's variable, alongside the Integer
        ''' return value. A caller must pass a variable, not a literal or expression, to see that
        ''' text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/DodajArtikalUKorpu", ReplyAction:="http://tempuri.org/ICloudWebShop/DodajArtikalUKorpuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DodajArtikalUKorpu(ByVal FirmaID As String, ByVal KorpaID As Integer, ByVal KupacID As String, ByVal ArtikalSifra As String, ByVal Kolicina As Decimal, ByVal MPC As Decimal, ByVal PopustPos As Decimal, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' The basket is referred to only by FirmaID and KorpaID, the same pair DodajArtikalUKorpu
        ''' takes; the answer is a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/ZakljuciKorpu", ReplyAction:="http://tempuri.org/ICloudWebShop/ZakljuciKorpuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZakljuciKorpu(ByVal FirmaID As String, ByVal KorpaID As Integer, ByVal Napomena As String, ByVal NacinPlacanja As Short) As String
        
        ''' <summary>
        ''' Unlike the Temp variants, this call sends no basket data and no KorpaID, only the
        ''' warehouse, an Integer customer key and delivery text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/PrenesiKorpu_B2C", ReplyAction:="http://tempuri.org/ICloudWebShop/PrenesiKorpu_B2CResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrenesiKorpu_B2C(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal KupacID As Integer, ByVal Napomena As String, ByVal Adresa As String, ByVal Grad As String) As String
        
        ''' <summary>
        ''' The Temp variants ship the whole basket as DSKorpa in the request, so the service works
        ''' from the DataSet the caller built. Its table and column layout has to match what the
        ''' service reads, and the contract does not check this.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/PrenesiKorpuTemp_B2C", ReplyAction:="http://tempuri.org/ICloudWebShop/PrenesiKorpuTemp_B2CResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrenesiKorpuTemp_B2C(ByVal FirmaID As String, ByVal DSKorpa As System.Data.DataSet, ByVal Skladiste As Integer, ByVal KupacID As Integer, ByVal Napomena As String, ByVal Adresa As String, ByVal Grad As String, ByVal VD As Short, ByVal status As Short) As String
        
        ''' <summary>
        ''' Differs from PrenesiKorpuTemp_B2C in taking KupacID as a String and in adding isPartner
        ''' and SifraDostave. A caller switching between the two must change the customer key's
        ''' type, not just add arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/PrenesiKorpuTemp_B2C2", ReplyAction:="http://tempuri.org/ICloudWebShop/PrenesiKorpuTemp_B2C2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrenesiKorpuTemp_B2C2(ByVal FirmaID As String, ByVal DSKorpa As System.Data.DataSet, ByVal Skladiste As Integer, ByVal KupacID As String, ByVal isPartner As Boolean, ByVal SifraDostave As String, ByVal Napomena As String, ByVal Adresa As String, ByVal Grad As String, ByVal VD As Short, ByVal status As Short) As String
        
        ''' <summary>
        ''' Only a Boolean comes back, so a failed update gives no reason. The status argument has
        ''' the same Short type as the status passed to the Temp transfers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/OsvjeziStatus_B2C", ReplyAction:="http://tempuri.org/ICloudWebShop/OsvjeziStatus_B2CResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function OsvjeziStatus_B2C(ByVal FirmaID As String, ByVal korpaID As Integer, ByVal status As Short) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/DajArtikle_B2C", ReplyAction:="http://tempuri.org/ICloudWebShop/DajArtikle_B2CResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajArtikle_B2C(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/DajGrupeArtikala_B2C", ReplyAction:="http://tempuri.org/ICloudWebShop/DajGrupeArtikala_B2CResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajGrupeArtikala_B2C(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Unlike the other B2C listing calls, this one is narrowed by SkladID as well as FirmaID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/DajSkladCijene_B2C", ReplyAction:="http://tempuri.org/ICloudWebShop/DajSkladCijene_B2CResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajSkladCijene_B2C(ByVal FirmaID As String, ByVal SkladID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/DajPartnere_B2C", ReplyAction:="http://tempuri.org/ICloudWebShop/DajPartnere_B2CResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajPartnere_B2C(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Like the other listings, it returns an untyped DataSet, so callers depend on table and
        ''' column names the service chooses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudWebShop/DajNajprodavanijeArtikle_B2C", ReplyAction:="http://tempuri.org/ICloudWebShop/DajNajprodavanijeArtikle_B2CResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DajNajprodavanijeArtikle_B2C(ByVal FirmaID As String) As System.Data.DataSet
        
    End Interface
    
End Namespace
