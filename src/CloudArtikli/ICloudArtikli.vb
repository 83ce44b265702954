' Defines the client-side WCF service contract for a remote service that works on items, barcodes,
' prices, warehouses, item groups and warehouse rights; a channel or client built over this
' interface turns each call into a SOAP message whose Action header selects the server method.
' Every operation appears twice, once as a blocking method and once as a Begin/End pair carrying
' the same Action, so callers can choose blocking or callback style and the server sees no
' difference. Three operations are one-way and get no reply at all. ByRef parameters travel in
' both directions, but in the async form their returned values arrive only through the End method.
' The interface holds no state; the only required call order is that each Begin call is completed
' by its matching End call with the IAsyncResult it returned.
Namespace CloudArtikli
    
    ''' <summary>
    ''' ConfigurationName is the key that an endpoint's contract setting in the application
    ''' configuration must match for the client to find its address and binding, so changing this
    ''' string means changing the config too. GeneratedCode marks the interface as tool-produced
    ''' from the service description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudArtikli.ICloudArtikli")>  _
    Public Interface ICloudArtikli
        
        ''' <summary>
        ''' One-way: the client returns as soon as the message is handed to the transport and gets
        ''' back no result and no fault, so a failure on the server is never reported to the caller.
        ''' WCF only allows a Sub here, because there is no reply to carry a return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudArtikli/OsvjeziStatusAktivnouArtiklima")>  _
        Sub OsvjeziStatusAktivnouArtiklima(ByVal FirmaID As String, ByVal zaSifru As String)
        
        ''' <summary>
        ''' The IsOneWay flag and the Action string must match the synchronous declaration, because
        ''' WCF merges the two into one operation and rejects the contract if they disagree.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/OsvjeziStatusAktivnouArtiklima")>  _
        Function BeginOsvjeziStatusAktivnouArtiklima(ByVal FirmaID As String, ByVal zaSifru As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End methods carry no attribute because WCF finds them by name from their Begin method;
        ''' for a one-way call, End only completes the send, and it must receive the IAsyncResult
        ''' returned by BeginOsvjeziStatusAktivnouArtiklima.
        ''' </summary>
        Sub EndOsvjeziStatusAktivnouArtiklima(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The whole request goes in one SifReq3 object and the whole reply comes back as one
        ''' SifResp3Str, so the fields exchanged are defined by those types rather than by
        ''' parameters here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Snimi_Artikal", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_ArtikalResponse")>  _
        Function Snimi_Artikal(ByVal request As SifReq3) As SifResp3Str
        
        ''' <summary>
        ''' Call EndSnimi_Artikal exactly once with the IAsyncResult returned here, typically from
        ''' inside the callback. End blocks until the reply arrives and rethrows any fault or
        ''' communication error from the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Snimi_Artikal", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_ArtikalResponse")>  _
        Function BeginSnimi_Artikal(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimi_Artikal(ByVal result As System.IAsyncResult) As SifResp3Str
        
        ''' <summary>
        ''' Parameter names become element names in the request body, so renaming Firma, Sifra or
        ''' Ekstenzija without the same change on the server makes the server see those values as
        ''' missing. The same rule applies to every operation in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Brisi_Artikal", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_ArtikalResponse")>  _
        Function Brisi_Artikal(ByVal Firma As String, ByVal Sifra As String, ByVal Ekstenzija As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Brisi_Artikal", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_ArtikalResponse")>  _
        Function BeginBrisi_Artikal(ByVal Firma As String, ByVal Sifra As String, ByVal Ekstenzija As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisi_Artikal(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' DeleteImage is fire-and-forget like OsvjeziStatusAktivnouArtiklima: the caller cannot
        ''' learn whether the image was removed or whether the server threw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudArtikli/DeleteImage")>  _
        Sub DeleteImage(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Extenzija As String)
        
        ''' <summary>
        ''' The Begin form of a one-way call finishes once the send completes, not when the server
        ''' has processed the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/DeleteImage")>  _
        Function BeginDeleteImage(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Extenzija As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndDeleteImage(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The Byte array returns inside the reply message, so its size is limited by the
        ''' message-size and array-length quotas of the client binding. sMessage is sent to the
        ''' server, and the server's value replaces it in the caller's variable when the reply
        ''' arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/OsvjeziSlikeLokalno", ReplyAction:="http://tempuri.org/ICloudArtikli/OsvjeziSlikeLokalnoResponse")>  _
        Function OsvjeziSlikeLokalno(ByVal FirmaID As String, ByVal VrstaSlika As String, ByRef sMessage As String) As Byte()
        
        ''' <summary>
        ''' Here ByRef sMessage only sends the value; the call has not completed yet, so nothing is
        ''' written back to the variable passed to Begin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/OsvjeziSlikeLokalno", ReplyAction:="http://tempuri.org/ICloudArtikli/OsvjeziSlikeLokalnoResponse")>  _
        Function BeginOsvjeziSlikeLokalno(ByVal FirmaID As String, ByVal VrstaSlika As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' ByRef parameters come before the IAsyncResult, which WCF requires to be last. End fills
        ''' sMessage from the reply and returns the Byte array.
        ''' </summary>
        Function EndOsvjeziSlikeLokalno(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' VS travels as a 16-bit integer, so the matching server parameter must also be a Short or
        ''' the value will not deserialize into it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/DodajArtikalNaSkladiste", ReplyAction:="http://tempuri.org/ICloudArtikli/DodajArtikalNaSkladisteResponse")>  _
        Function DodajArtikalNaSkladiste(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Sklad As String, ByVal VS As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/DodajArtikalNaSkladiste", ReplyAction:="http://tempuri.org/ICloudArtikli/DodajArtikalNaSkladisteResponse")>  _
        Function BeginDodajArtikalNaSkladiste(ByVal Firma As String, ByVal sifraArtikla As String, ByVal Sklad As String, ByVal VS As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDodajArtikalNaSkladiste(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The caller gets two results from one reply: the Integer return value and the updated
        ''' sMessage. Both should be read only after the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/PromjenaSifreArtikla", ReplyAction:="http://tempuri.org/ICloudArtikli/PromjenaSifreArtiklaResponse")>  _
        Function PromjenaSifreArtikla(ByVal Firma As String, ByVal staraSifra As String, ByVal NovaSifra As String, _
                    ByVal iUpdatePostojeceg As Short, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' As with the other async forms, sMessage passed here is input only; the result code and
        ''' the message both come from EndPromjenaSifreArtikla.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/PromjenaSifreArtikla", ReplyAction:="http://tempuri.org/ICloudArtikli/PromjenaSifreArtiklaResponse")>  _
        Function BeginPromjenaSifreArtikla(ByVal Firma As String, ByVal staraSifra As String, ByVal NovaSifra As String, ByVal iUpdatePostojeceg As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPromjenaSifreArtikla(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' A request-reply call, so a server error surfaces as an exception and the String result
        ''' is available only after the reply arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Brisi_BarKod", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_BarKodResponse")>  _
        Function Brisi_BarKod(ByVal Firma As String, ByVal barKodZaBrisanje As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Brisi_BarKod", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_BarKodResponse")>  _
        Function BeginBrisi_BarKod(ByVal Firma As String, ByVal barKodZaBrisanje As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisi_BarKod(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Differs from Brisi_BarKod in its inputs: it takes an item code instead of a single
        ''' barcode value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Brisi_Barkod_SviZaArtikal", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_Barkod_SviZaArtikalResponse")>  _
        Function Brisi_Barkod_SviZaArtikal(ByVal FirmaID As String, ByVal zaSifru As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Brisi_Barkod_SviZaArtikal", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_Barkod_SviZaArtikalResponse")>  _
        Function BeginBrisi_Barkod_SviZaArtikal(ByVal FirmaID As String, ByVal zaSifru As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisi_Barkod_SviZaArtikal(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The DataSet is serialized as XML along with its schema, so the server reads whatever
        ''' tables and columns the caller filled. The names of those tables and columns are part of
        ''' the agreement between the two sides even though they do not appear in this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Snimi_BarKod", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_BarKodResponse")>  _
        Function Snimi_BarKod(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Snimi_BarKod", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_BarKodResponse")>  _
        Function BeginSnimi_BarKod(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimi_BarKod(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The same DataSet rule as in Snimi_BarKod applies: table and column names must match what
        ''' the server reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Snimi_Cijena", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_CijenaResponse")>  _
        Function Snimi_Cijena(ByVal Firma As String, ByVal DSS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Snimi_Cijena", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_CijenaResponse")>  _
        Function BeginSnimi_Cijena(ByVal Firma As String, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimi_Cijena(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Unlike the one-way OsvjeziStatusAktivnouArtiklima, this operation waits for a reply, so
        ''' server faults reach the caller and a String result comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/OsvjeziStatusAktivno", ReplyAction:="http://tempuri.org/ICloudArtikli/OsvjeziStatusAktivnoResponse")>  _
        Function OsvjeziStatusAktivno(ByVal Firma As String, ByVal isAktivno As Boolean, ByVal Skladiste As Short, ByVal Artikal As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/OsvjeziStatusAktivno", ReplyAction:="http://tempuri.org/ICloudArtikli/OsvjeziStatusAktivnoResponse")>  _
        Function BeginOsvjeziStatusAktivno(ByVal Firma As String, ByVal isAktivno As Boolean, ByVal Skladiste As Short, ByVal Artikal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndOsvjeziStatusAktivno(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' NaPraznoSkladiste is a Short flag sent next to the DataSet. Any value that fits in 16
        ''' bits serializes; how the server interprets it is decided on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/VratiArtikalCjenovniku", ReplyAction:="http://tempuri.org/ICloudArtikli/VratiArtikalCjenovnikuResponse")>  _
        Function VratiArtikalCjenovniku(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal NaPraznoSkladiste As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/VratiArtikalCjenovniku", ReplyAction:="http://tempuri.org/ICloudArtikli/VratiArtikalCjenovnikuResponse")>  _
        Function BeginVratiArtikalCjenovniku(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal NaPraznoSkladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVratiArtikalCjenovniku(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' One-way, so nothing confirms that the prices were stored. NC, VPC and MPC travel as
        ''' Decimal and keep their exact values. VS is a Byte here but a Short in
        ''' DodajArtikalNaSkladiste, so each call must keep the type that its own server operation
        ''' expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudArtikli/VratiArtikalCjenovnikuSaCijenama")>  _
        Sub VratiArtikalCjenovnikuSaCijenama(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Sifra As String, ByVal NC As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal VS As Byte)
        
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/VratiArtikalCjenovnikuSaCijenama")>  _
        Function BeginVratiArtikalCjenovnikuSaCijenama(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Sifra As String, ByVal NC As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal VS As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndVratiArtikalCjenovnikuSaCijenama(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' xNiz travels as a single String, and its content is not checked on the client side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/BrisiArtikalIzCjenovnika", ReplyAction:="http://tempuri.org/ICloudArtikli/BrisiArtikalIzCjenovnikaResponse")>  _
        Function BrisiArtikalIzCjenovnika(ByVal FirmaID As String, ByVal xNiz As String, ByVal Skladiste As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/BrisiArtikalIzCjenovnika", ReplyAction:="http://tempuri.org/ICloudArtikli/BrisiArtikalIzCjenovnikaResponse")>  _
        Function BeginBrisiArtikalIzCjenovnika(ByVal FirmaID As String, ByVal xNiz As String, ByVal Skladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisiArtikalIzCjenovnika(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Skladiste is a Short here, the same as in OsvjeziStatusAktivno and
        ''' VratiArtikalCjenovnikuSaCijenama, so warehouse numbers above 32767 cannot be passed
        ''' through this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Brisi_Sklad", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_SkladResponse")>  _
        Function Brisi_Sklad(ByVal Firma As String, ByVal Skladiste As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Brisi_Sklad", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_SkladResponse")>  _
        Function BeginBrisi_Sklad(ByVal Firma As String, ByVal Skladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisi_Sklad(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Brisi_SkladAkcija", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_SkladAkcijaResponse")>  _
        Function Brisi_SkladAkcija(ByVal FirmaID As String, ByVal AkcijaID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Brisi_SkladAkcija", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_SkladAkcijaResponse")>  _
        Function BeginBrisi_SkladAkcija(ByVal FirmaID As String, ByVal AkcijaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisi_SkladAkcija(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns a Short result and also fills sMessage; isNew travels with the DataSet and lets
        ''' one operation handle both the insert case and the update case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Snimi_Sklad", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_SkladResponse")>  _
        Function Snimi_Sklad(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String) As Short
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Snimi_Sklad", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_SkladResponse")>  _
        Function BeginSnimi_Sklad(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimi_Sklad(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Short
        
        ''' <summary>
        ''' The ByRef parameter here is named sMsg rather than sMessage, and that name is what
        ''' appears in the message, so keep it as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Snimi_SkladAkcija", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_SkladAkcijaResponse")>  _
        Function Snimi_SkladAkcija(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMsg As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Snimi_SkladAkcija", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_SkladAkcijaResponse")>  _
        Function BeginSnimi_SkladAkcija(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimi_SkladAkcija(ByRef sMsg As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Two ByRef values come back with the reply, tmpID and errMsg, next to the Integer result;
        ''' the caller must pass variables for both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Snimi_ArtikliGrupe", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_ArtikliGrupeResponse")>  _
        Function Snimi_ArtikliGrupe(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef tmpID As Integer, ByRef errMsg As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Snimi_ArtikliGrupe", ReplyAction:="http://tempuri.org/ICloudArtikli/Snimi_ArtikliGrupeResponse")>  _
        Function BeginSnimi_ArtikliGrupe(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef tmpID As Integer, ByRef errMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End lists its ByRef parameters in the same order as the synchronous form, tmpID and then
        ''' errMsg, followed by the IAsyncResult.
        ''' </summary>
        Function EndSnimi_ArtikliGrupe(ByRef tmpID As Integer, ByRef errMsg As String, ByVal result As System.IAsyncResult) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Brisi_ArtikliGrupe", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_ArtikliGrupeResponse")>  _
        Function Brisi_ArtikliGrupe(ByVal Firma As String, ByVal Grupa As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Brisi_ArtikliGrupe", ReplyAction:="http://tempuri.org/ICloudArtikli/Brisi_ArtikliGrupeResponse")>  _
        Function BeginBrisi_ArtikliGrupe(ByVal Firma As String, ByVal Grupa As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisi_ArtikliGrupe(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' A DataTable can be serialized only if its TableName is set, so the caller must name the
        ''' table before calling, or the send fails with a serialization exception before anything
        ''' reaches the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/OsvjeziPravaNaSkladistu", ReplyAction:="http://tempuri.org/ICloudArtikli/OsvjeziPravaNaSkladistuResponse")>  _
        Function OsvjeziPravaNaSkladistu(ByVal Firma As String, ByVal skladiste As Short, ByVal DT As System.Data.DataTable, ByVal isNew As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/OsvjeziPravaNaSkladistu", ReplyAction:="http://tempuri.org/ICloudArtikli/OsvjeziPravaNaSkladistuResponse")>  _
        Function BeginOsvjeziPravaNaSkladistu(ByVal Firma As String, ByVal skladiste As Short, ByVal DT As System.Data.DataTable, ByVal isNew As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndOsvjeziPravaNaSkladistu(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' A plain request-reply call that sends two strings and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/DodajMeneNaSvaSkladista", ReplyAction:="http://tempuri.org/ICloudArtikli/DodajMeneNaSvaSkladistaResponse")>  _
        Function DodajMeneNaSvaSkladista(ByVal FirmaID As String, ByVal Ja As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/DodajMeneNaSvaSkladista", ReplyAction:="http://tempuri.org/ICloudArtikli/DodajMeneNaSvaSkladistaResponse")>  _
        Function BeginDodajMeneNaSvaSkladista(ByVal FirmaID As String, ByVal Ja As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDodajMeneNaSvaSkladista(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' sMessage is ByVal here, so it is only sent; the reply carries just the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/PopulateGridPrava", ReplyAction:="http://tempuri.org/ICloudArtikli/PopulateGridPravaResponse")>  _
        Function PopulateGridPrava(ByVal Firma As String, ByVal sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/PopulateGridPrava", ReplyAction:="http://tempuri.org/ICloudArtikli/PopulateGridPravaResponse")>  _
        Function BeginPopulateGridPrava(ByVal Firma As String, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridPrava(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The result is a 64-bit Long, so the server's return type must also be 64-bit for the
        ''' reply to deserialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Artikli_DajSljedeciBroj", ReplyAction:="http://tempuri.org/ICloudArtikli/Artikli_DajSljedeciBrojResponse")>  _
        Function Artikli_DajSljedeciBroj(ByVal FirmaID As String) As Long
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Artikli_DajSljedeciBroj", ReplyAction:="http://tempuri.org/ICloudArtikli/Artikli_DajSljedeciBrojResponse")>  _
        Function BeginArtikli_DajSljedeciBroj(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndArtikli_DajSljedeciBroj(ByVal result As System.IAsyncResult) As Long
        
        ''' <summary>
        ''' This is a Sub but not one-way, so the client still waits for an empty reply, and a
        ''' server fault is still raised as an exception to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/Artikli_OsvjeziZamjenskiGS", ReplyAction:="http://tempuri.org/ICloudArtikli/Artikli_OsvjeziZamjenskiGSResponse")>  _
        Sub Artikli_OsvjeziZamjenskiGS(ByVal Firma As String, ByVal DS As System.Data.DataSet)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/Artikli_OsvjeziZamjenskiGS", ReplyAction:="http://tempuri.org/ICloudArtikli/Artikli_OsvjeziZamjenskiGSResponse")>  _
        Function BeginArtikli_OsvjeziZamjenskiGS(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns nothing, but still has to be called to complete the request and to surface any
        ''' fault from it.
        ''' </summary>
        Sub EndArtikli_OsvjeziZamjenskiGS(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' A large DataSet here can exceed the binding's message-size quota and fail on send;
        ''' samoNovi is a Boolean sent next to it, and its use is decided by the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/ImportArtikalaDBF", ReplyAction:="http://tempuri.org/ICloudArtikli/ImportArtikalaDBFResponse")>  _
        Function ImportArtikalaDBF(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal samoNovi As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/ImportArtikalaDBF", ReplyAction:="http://tempuri.org/ICloudArtikli/ImportArtikalaDBFResponse")>  _
        Function BeginImportArtikalaDBF(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal samoNovi As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportArtikalaDBF(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns a DataSet and also fills sMessage; Jezik is sent as a plain String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/CRM_Artikal_Journal", ReplyAction:="http://tempuri.org/ICloudArtikli/CRM_Artikal_JournalResponse")>  _
        Function CRM_Artikal_Journal(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/CRM_Artikal_Journal", ReplyAction:="http://tempuri.org/ICloudArtikli/CRM_Artikal_JournalResponse")>  _
        Function BeginCRM_Artikal_Journal(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_Artikal_Journal(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Has the same shape as CRM_Artikal_Journal but takes an Integer VD in place of the String
        ''' Sifra.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudArtikli/CRM_VrstaDokumenta_Journal", ReplyAction:="http://tempuri.org/ICloudArtikli/CRM_VrstaDokumenta_JournalResponse")>  _
        Function CRM_VrstaDokumenta_Journal(ByVal FirmaID As String, ByVal VD As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudArtikli/CRM_VrstaDokumenta_Journal", ReplyAction:="http://tempuri.org/ICloudArtikli/CRM_VrstaDokumenta_JournalResponse")>  _
        Function BeginCRM_VrstaDokumenta_Journal(ByVal FirmaID As String, ByVal VD As Integer, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' sMessage comes back here next to the DataSet, after the IAsyncResult completes.
        ''' </summary>
        Function EndCRM_VrstaDokumenta_Journal(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
    End Interface
    
End Namespace
