' Declares a WCF service contract that a client proxy uses to call a remote service, with each
' method mapped to a SOAP action. Read operations return a System.Data.DataSet or a scalar chosen
' by FirmaID plus an id. Write operations take a request message object and reply with
' KontaktResp. Delete operations take an id and return a String. Every operation that does not
' take a request object has FirmaID as its first argument, so the caller must supply it on each
' such call. Option Strict Off permits late binding and implicit narrowing conversions in this
' file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel

Namespace CloudKlubPotrosaca
    
    ''' <summary>
    ''' Endpoint entries in the configuration file must match ConfigurationName, not the interface's
    ''' own name. Changing this string breaks endpoint lookup, while renaming the interface does
    ''' not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudKlubPotrosaca.ICloudKlubPotrosaca")>  _
    Public Interface ICloudKlubPotrosaca
        
        ''' <summary>
        ''' Each Action joins a namespace, the contract name and the operation name with slashes,
        ''' and each ReplyAction is that same string with Response appended. WCF dispatches messages
        ''' by Action, so both must match the service exactly, and renaming the method alone does
        ''' not change what goes over the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/DajKontakte", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/DajKontakteResponse")>  _
        Function DajKontakte(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The returned DataSet is deserialized on the client side, so edits made to it stay local
        ''' until sent back through a write operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/DajKontakt", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/DajKontaktResponse")>  _
        Function DajKontakt(ByVal FirmaID As String, ByVal kontaktID As Integer, ByVal saGradom As Boolean) As System.Data.DataSet
        
        ''' <summary>
        ''' KontaktReq is shared by SnimiKontakt, SnimiSpecijalneAkcije, SnimiBonitetniPeriod,
        ''' SnimiBodove and PrenesiBodove, and all five reply with KontaktResp. Changing the members
        ''' of either type therefore changes the messages of all five operations at once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/SnimiKontakt", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/SnimiKontaktResponse")>  _
        Function SnimiKontakt(ByVal request As KontaktReq) As KontaktResp
        
        ''' <summary>
        ''' SnimiKontaktWeb and UpdateKontakt use their own request types but the same KontaktResp
        ''' reply, so one result-handling path on the client can serve all three contact writes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/SnimiKontaktWeb", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/SnimiKontaktWebResponse")>  _
        Function SnimiKontaktWeb(ByVal request As KontaktWebReq) As KontaktResp
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/BrisiKontakt", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/BrisiKontaktResponse")>  _
        Function BrisiKontakt(ByVal FirmaID As String, ByVal KontaktID As Integer) As String
        
        ''' <summary>
        ''' Both the current and the new card number travel as strings, so leading zeros and any
        ''' formatting reach the service unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/PromjenaBrojaKartice", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/PromjenaBrojaKarticeResponse")>  _
        Function PromjenaBrojaKartice(ByVal FirmaID As String, ByVal KontaktID As Integer, ByVal PostojeciBroj As String, ByVal NoviBroj As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/UpdateKontakt", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/UpdateKontaktResponse")>  _
        Function UpdateKontakt(ByVal request As KontaktUpdateReq) As KontaktResp
        
        ''' <summary>
        ''' Sub operations here are not marked IsOneWay, so they stay request-reply: the caller
        ''' waits for an empty reply, and a service fault surfaces as an exception on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/OsvjeziLoginKontakt", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/OsvjeziLoginKontaktResponse")>  _
        Sub OsvjeziLoginKontakt(ByVal FirmaID As String, ByVal KontaktID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/OdobriKorisnika", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/OdobriKorisnikaResponse")>  _
        Sub OdobriKorisnika(ByVal FirmaID As String, ByVal KontaktID As Integer)
        
        ''' <summary>
        ''' AdminStatus is ByRef, so WCF carries its value back in the reply and overwrites the
        ''' caller's variable after the call. The caller gets two results, the Integer return and
        ''' AdminStatus.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/AutorizacijaKontakta", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/AutorizacijaKontaktaResponse")>  _
        Function AutorizacijaKontakta(ByVal FirmaID As String, ByVal user As String, ByVal pass As String, ByRef AdminStatus As Short) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/ProvjeraSifreNaResetu", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/ProvjeraSifreNaResetuResponse")>  _
        Function ProvjeraSifreNaResetu(ByVal FirmaID As String, ByVal xStaraSifra As String, ByVal KontaktID As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/SnimiNoviPassword", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/SnimiNoviPasswordResponse")>  _
        Function SnimiNoviPassword(ByVal FirmaID As String, ByVal xNoviPassword As String, ByVal KontaktID As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/ProvjeriPostojiLiEmail", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/ProvjeriPostojiLiEmailResponse")>  _
        Function ProvjeriPostojiLiEmail(ByVal FirmaID As String, ByVal eMail As String) As String
        
        ''' <summary>
        ''' A distinct operation name is required because WCF rejects two operations with the same
        ''' name in one contract. This variant, with its extra KontaktID, therefore cannot be a
        ''' Visual Basic overload of ProvjeriPostojiLiEmail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/ProvjeriPostojiLiEmail_Ext", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/ProvjeriPostojiLiEmail_ExtResponse")>  _
        Function ProvjeriPostojiLiEmail_Ext(ByVal FirmaID As String, ByVal eMail As String, ByVal KontaktID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/DajGrupeKartica", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/DajGrupeKarticaResponse")>  _
        Function DajGrupeKartica(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/DajKarticeZaRad", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/DajKarticeZaRadResponse")>  _
        Function DajKarticeZaRad(ByVal FirmaID As String, ByVal Skladiste As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/DajGrupuKartica", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/DajGrupuKarticaResponse")>  _
        Function DajGrupuKartica(ByVal FirmaID As String, ByVal grupaID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' DajGrupuKarticaReport has the same parameters and return type as DajGrupuKartica, so
        ''' only the Action tells the service which of the two is meant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/DajGrupuKarticaReport", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/DajGrupuKarticaReportResponse")>  _
        Function DajGrupuKarticaReport(ByVal FirmaID As String, ByVal grupaID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' xDS is serialized into the request message and isNew is forwarded as given. sMsg is
        ''' ByRef, so whatever value the service sets comes back in the reply alongside the Integer
        ''' result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/SnimiGrupuKarticu", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/SnimiGrupuKarticuResponse")>  _
        Function SnimiGrupuKarticu(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMsg As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/BrisiGrupuKartica", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/BrisiGrupuKarticaResponse")>  _
        Function BrisiGrupuKartica(ByVal FirmaID As String, ByVal GrupaID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/DajSpecijalneAkcije", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/DajSpecijalneAkcijeResponse")>  _
        Function DajSpecijalneAkcije(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/SnimiSpecijalneAkcije", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/SnimiSpecijalneAkcijeResponse")>  _
        Function SnimiSpecijalneAkcije(ByVal request As KontaktReq) As KontaktResp
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/BrisiSpecijalnuAkciju", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/BrisiSpecijalnuAkcijuResponse")>  _
        Function BrisiSpecijalnuAkciju(ByVal FirmaID As String, ByVal akcijaID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/DajBonitetnePeriode", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/DajBonitetnePeriodeResponse")>  _
        Function DajBonitetnePeriode(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/SnimiBonitetniPeriod", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/SnimiBonitetniPeriodResponse")>  _
        Function SnimiBonitetniPeriod(ByVal request As KontaktReq) As KontaktResp
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/BrisiBonitetniPeriod", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/BrisiBonitetniPeriodResponse")>  _
        Function BrisiBonitetniPeriod(ByVal FirmaID As String, ByVal periodID As Integer) As String
        
        ''' <summary>
        ''' The balance comes back as a Decimal, which keeps fractional amounts exact across the
        ''' call rather than rounding them as a floating-point type could.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/StanjeBodova", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/StanjeBodovaResponse")>  _
        Function StanjeBodova(ByVal FirmaID As String, ByVal KontaktID As Integer) As Decimal
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/PregledBodova", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/PregledBodovaResponse")>  _
        Function PregledBodova(ByVal FirmaID As String, ByVal KontaktID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/PregledBodovaDetalji", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/PregledBodovaDetaljiResponse")>  _
        Function PregledBodovaDetalji(ByVal FirmaID As String, ByVal RMZID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/SnimiBodove", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/SnimiBodoveResponse")>  _
        Function SnimiBodove(ByVal request As KontaktReq) As KontaktResp
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/PrenesiBodove", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/PrenesiBodoveResponse")>  _
        Function PrenesiBodove(ByVal request As KontaktReq) As KontaktResp
        
        ''' <summary>
        ''' Unlike PregledBodova, which selects by KontaktID, this lookup selects by the card number
        ''' passed as text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/PregledBodovaJedneKartice", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/PregledBodovaJedneKarticeResponse")>  _
        Function PregledBodovaJedneKartice(ByVal FirmaID As String, ByVal BrojKartice As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The answer is a String rather than a Boolean, so the caller must interpret the returned
        ''' text itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudKlubPotrosaca/DaLiJeKupioArtikal", ReplyAction:="http://tempuri.org/ICloudKlubPotrosaca/DaLiJeKupioArtikalResponse")>  _
        Function DaLiJeKupioArtikal(ByVal FirmaID As String, ByVal KontaktID As Integer, ByVal Artikal As String) As String
        
    End Interface
    
End Namespace
