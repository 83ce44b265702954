' Declares the client-side WCF contract for a remote service, with a synchronous method and a
' Begin/End pair for each operation. Each call goes out as a SOAP message whose Action header must
' equal the service's Action, and the reply is matched by ReplyAction. Parameters, results and
' faults are written with XmlSerializer, including DataSet values. A caller either calls the
' blocking method or calls Begin and later End with the same IAsyncResult; both routes send the
' same message. ByRef arguments are sent to the service, and their returned values come back
' through the blocking call or through the matching End method.
Option Strict On
Option Explicit On


Namespace CloudRM5
    
    ''' <summary>
    ''' ConfigurationName is the contract name that endpoint entries in configuration must use to
    ''' bind to this interface. If it changes here but not in configuration, no endpoint matches and
    ''' the channel cannot be created. Under Option Strict, Integer variables must be converted
    ''' explicitly before they can fill the many Short parameters below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRM5.ICloudRM5")>  _
    Public Interface ICloudRM5
        
        ''' <summary>
        ''' The Action string is the operation's identity on the wire. The synchronous method, its
        ''' Begin twin and the service must all carry the same value, or the call is not routed to
        ''' this operation. SupportFaults makes WCF read fault details with XmlSerializer, the same
        ''' serializer it uses for normal replies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/StanjeArtiklaPoSkladistima", ReplyAction:="http://tempuri.org/ICloudRM5/StanjeArtiklaPoSkladistimaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function StanjeArtiklaPoSkladistima(ByVal request As RobnoStavke6Req) As RobnoResponse
        
        ''' <summary>
        ''' With AsyncPattern, WCF merges this method and EndStanjeArtiklaPoSkladistima with the
        ''' method above into a single operation, matched by name. Begin must repeat the synchronous
        ''' parameters with the same names, types and order, followed by the callback and state, or
        ''' the contract fails to load. asyncState comes back unchanged through the IAsyncResult's
        ''' AsyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/StanjeArtiklaPoSkladistima", ReplyAction:="http://tempuri.org/ICloudRM5/StanjeArtiklaPoSkladistimaResponse")>  _
        Function BeginStanjeArtiklaPoSkladistima(ByVal request As RobnoStavke6Req, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End carries no attribute because WCF pairs it with Begin by its name. It waits for the
        ''' reply if it has not yet arrived, returns the result, and throws any fault or transport
        ''' error from the call. Pass it the IAsyncResult returned by
        ''' BeginStanjeArtiklaPoSkladistima, not one from another operation's Begin.
        ''' </summary>
        Function EndStanjeArtiklaPoSkladistima(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' This operation returns the same RobnoResponse type as StanjeArtiklaPoSkladistima, so
        ''' both replies are read through one type, but it takes a different request type, Req7.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/StanjeArtiklaNaDvaSkladista", ReplyAction:="http://tempuri.org/ICloudRM5/StanjeArtiklaNaDvaSkladistaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function StanjeArtiklaNaDvaSkladista(ByVal request As Req7) As RobnoResponse
        
        ''' <summary>
        ''' Like every Begin here, this must keep the request parameter identical in name and type
        ''' to the synchronous method, or the pairing fails when the contract loads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/StanjeArtiklaNaDvaSkladista", ReplyAction:="http://tempuri.org/ICloudRM5/StanjeArtiklaNaDvaSkladistaResponse")>  _
        Function BeginStanjeArtiklaNaDvaSkladista(ByVal request As Req7, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The IAsyncResult tells the channel which outstanding call's reply to return. Calling End
        ''' from inside the callback is the usual point to collect the result.
        ''' </summary>
        Function EndStanjeArtiklaNaDvaSkladista(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' Here each parameter is sent as its own element instead of inside one request object.
        ''' Each parameter name becomes an element name the service reads, so renaming FirmaID or
        ''' ovajRMSID still compiles but the service no longer finds the value. Short parameters
        ''' stop at 32767, so CShort(40000) for Skladiste throws OverflowException before any
        ''' message is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/Artikal_ZadnjaProdaja", ReplyAction:="http://tempuri.org/ICloudRM5/Artikal_ZadnjaProdajaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikal_ZadnjaProdaja(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal UserID As System.Guid, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer) As String
        
        ''' <summary>
        ''' The callback normally runs on a different thread from the caller. It should call
        ''' EndArtikal_ZadnjaProdaja itself and move any user-interface work back to the UI thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/Artikal_ZadnjaProdaja", ReplyAction:="http://tempuri.org/ICloudRM5/Artikal_ZadnjaProdajaResponse")>  _
        Function BeginArtikal_ZadnjaProdaja(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal UserID As System.Guid, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' A fault returned by the service is thrown from this call, not from the Begin method, so
        ''' error handling for the async route belongs here.
        ''' </summary>
        Function EndArtikal_ZadnjaProdaja(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' decMinMarza and decStanje are ByRef: their current values are sent, and the values in
        ''' the reply overwrite the caller's variables when the call returns. For example, a caller
        ''' passes decStanje = 0, the reply carries 12.5, and afterwards the variable holds 12.5
        ''' alongside the String result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/Artikal_ZadnjaNabavka", ReplyAction:="http://tempuri.org/ICloudRM5/Artikal_ZadnjaNabavkaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikal_ZadnjaNabavka(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal NaDan As Date, ByVal UserID As System.Guid, ByVal IntGNC As Short, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer, ByRef decMinMarza As Decimal, ByRef decStanje As Decimal) As String
        
        ''' <summary>
        ''' The ByRef values passed to this Begin method are only sent. The caller's variables are
        ''' not updated at this point, because the updated values arrive later through
        ''' EndArtikal_ZadnjaNabavka.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/Artikal_ZadnjaNabavka", ReplyAction:="http://tempuri.org/ICloudRM5/Artikal_ZadnjaNabavkaResponse")>  _
        Function BeginArtikal_ZadnjaNabavka(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal NaDan As Date, ByVal UserID As System.Guid, ByVal IntGNC As Short, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer, ByRef decMinMarza As Decimal, ByRef decStanje As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The two outputs come before the IAsyncResult because WCF requires IAsyncResult to be the
        ''' last parameter of an End method. Keep that position if outputs are added or reordered.
        ''' </summary>
        Function EndArtikal_ZadnjaNabavka(ByRef decMinMarza As Decimal, ByRef decStanje As Decimal, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' RequestStrings carries the input for both this operation and
        ''' RadniNalozi_ProvjeraEUProrijekla, and both reply with RobnoResponse. Only the operation
        ''' name and its Action tell the service which check to run.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/RadniNalozi_ProvjeraStatusa", ReplyAction:="http://tempuri.org/ICloudRM5/RadniNalozi_ProvjeraStatusaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalozi_ProvjeraStatusa(ByVal request As RequestStrings) As RobnoResponse
        
        ''' <summary>
        ''' Keep the request parameter matching the synchronous method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/RadniNalozi_ProvjeraStatusa", ReplyAction:="http://tempuri.org/ICloudRM5/RadniNalozi_ProvjeraStatusaResponse")>  _
        Function BeginRadniNalozi_ProvjeraStatusa(ByVal request As RequestStrings, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Faults raised by the service for this check are thrown from this call.
        ''' </summary>
        Function EndRadniNalozi_ProvjeraStatusa(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' The operation name and Action must match the service's strings character for character.
        ''' Changing either one here alone makes the service stop recognising the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/RadniNalozi_ProvjeraEUProrijekla", ReplyAction:="http://tempuri.org/ICloudRM5/RadniNalozi_ProvjeraEUProrijeklaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalozi_ProvjeraEUProrijekla(ByVal request As RequestStrings) As RobnoResponse
        
        ''' <summary>
        ''' As with the other Begin methods, this shares the synchronous Action so the two forms
        ''' merge into one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/RadniNalozi_ProvjeraEUProrijekla", ReplyAction:="http://tempuri.org/ICloudRM5/RadniNalozi_ProvjeraEUProrijeklaResponse")>  _
        Function BeginRadniNalozi_ProvjeraEUProrijekla(ByVal request As RequestStrings, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRadniNalozi_ProvjeraEUProrijekla(ByVal result As System.IAsyncResult) As RobnoResponse
        
        ''' <summary>
        ''' The result is a Short, and this contract gives its values no meaning, so how to read
        ''' them is fixed between the caller and the service. Godina travels as a Short, whose range
        ''' is -32768 to 32767.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/DaLiRadniNalogSaOvimBrojemVecPostoji", ReplyAction:="http://tempuri.org/ICloudRM5/DaLiRadniNalogSaOvimBrojemVecPostojiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DaLiRadniNalogSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal idOtacID As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short) As Short
        
        ''' <summary>
        ''' The six request parameters must match the synchronous method in name, type and order
        ''' before the callback and state.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/DaLiRadniNalogSaOvimBrojemVecPostoji", ReplyAction:="http://tempuri.org/ICloudRM5/DaLiRadniNalogSaOvimBrojemVecPostojiResponse")>  _
        Function BeginDaLiRadniNalogSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal idOtacID As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the same Short the synchronous call would return.
        ''' </summary>
        Function EndDaLiRadniNalogSaOvimBrojemVecPostoji(ByVal result As System.IAsyncResult) As Short
        
        ''' <summary>
        ''' The DataSet reply is written by XmlSerializer with its schema and data, so message size
        ''' grows with the rows returned. sMessage is ByRef and comes back alongside the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/Report_KarticaRMSimple", ReplyAction:="http://tempuri.org/ICloudRM5/Report_KarticaRMSimpleResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_KarticaRMSimple(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByVal VrstaCijene As Short, ByVal SamoTekuciPeriod As Boolean, ByVal ImaLicencuLom As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' sMessage is only sent here; its reply value is written by EndReport_KarticaRMSimple.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/Report_KarticaRMSimple", ReplyAction:="http://tempuri.org/ICloudRM5/Report_KarticaRMSimpleResponse")>  _
        Function BeginReport_KarticaRMSimple(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByVal VrstaCijene As Short, ByVal SamoTekuciPeriod As Boolean, ByVal ImaLicencuLom As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and sets the caller's sMessage from the same reply.
        ''' </summary>
        Function EndReport_KarticaRMSimple(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' RadniNalozi_RazduzivanjeNaimenovanja and RadniNalozi_DodavanjeNaimenovanja share the
        ''' same three parameters and the same String result. Only the operation name and its Action
        ''' tell the service which of the two to run.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/RadniNalozi_RazduzivanjeNaimenovanja", ReplyAction:="http://tempuri.org/ICloudRM5/RadniNalozi_RazduzivanjeNaimenovanjaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalozi_RazduzivanjeNaimenovanja(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/RadniNalozi_RazduzivanjeNaimenovanja", ReplyAction:="http://tempuri.org/ICloudRM5/RadniNalozi_RazduzivanjeNaimenovanjaResponse")>  _
        Function BeginRadniNalozi_RazduzivanjeNaimenovanja(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRadniNalozi_RazduzivanjeNaimenovanja(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same signature as RadniNalozi_RazduzivanjeNaimenovanja; keep the Action distinct,
        ''' because it is the only thing separating the two on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/RadniNalozi_DodavanjeNaimenovanja", ReplyAction:="http://tempuri.org/ICloudRM5/RadniNalozi_DodavanjeNaimenovanjaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalozi_DodavanjeNaimenovanja(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/RadniNalozi_DodavanjeNaimenovanja", ReplyAction:="http://tempuri.org/ICloudRM5/RadniNalozi_DodavanjeNaimenovanjaResponse")>  _
        Function BeginRadniNalozi_DodavanjeNaimenovanja(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRadniNalozi_DodavanjeNaimenovanja(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The whole DS DataSet is serialized into the request, every table and row. A large
        ''' DataSet can exceed the maximum message size allowed by the binding, which is set in
        ''' configuration rather than in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/Revalorizacija", ReplyAction:="http://tempuri.org/ICloudRM5/RevalorizacijaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Revalorizacija(ByVal FirmaID As String, ByVal Sklad As Short, ByVal ZagID As Integer, ByVal Datum As Date, ByVal DS As System.Data.DataSet, ByVal isAllPrices As Short) As String
        
        ''' <summary>
        ''' DS is sent when Begin runs; changes made to it afterwards do not reach the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/Revalorizacija", ReplyAction:="http://tempuri.org/ICloudRM5/RevalorizacijaResponse")>  _
        Function BeginRevalorizacija(ByVal FirmaID As String, ByVal Sklad As Short, ByVal ZagID As Integer, ByVal Datum As Date, ByVal DS As System.Data.DataSet, ByVal isAllPrices As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRevalorizacija(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The parameters shared with Revalorizacija, FirmaID, Sklad and Datum, have the same names
        ''' and types there, so values used here can be passed to Revalorizacija without conversion.
        ''' sMessage returns alongside the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/Revalorizacija_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM5/Revalorizacija_PopulateGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Revalorizacija_PopulateGrid(ByVal FirmaID As String, ByVal Sklad As Short, ByVal Datum As Date, ByVal OdDat As Date, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' sMessage is returned later through EndRevalorizacija_PopulateGrid, not here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/Revalorizacija_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM5/Revalorizacija_PopulateGridResponse")>  _
        Function BeginRevalorizacija_PopulateGrid(ByVal FirmaID As String, ByVal Sklad As Short, ByVal Datum As Date, ByVal OdDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRevalorizacija_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' StaNiz travels as a single String element, and nothing on the client side checks its
        ''' contents. The Integer result and sMessage both come from the same reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/CijepanjeDokumneta", ReplyAction:="http://tempuri.org/ICloudRM5/CijepanjeDokumnetaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CijepanjeDokumneta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal StaNiz As String, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' The Begin parameters must match CijepanjeDokumneta exactly, including sMessage being
        ''' ByRef.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/CijepanjeDokumneta", ReplyAction:="http://tempuri.org/ICloudRM5/CijepanjeDokumnetaResponse")>  _
        Function BeginCijepanjeDokumneta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal StaNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' sMessage is placed before IAsyncResult, following the WCF rule that IAsyncResult comes
        ''' last.
        ''' </summary>
        Function EndCijepanjeDokumneta(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' NizSkladista is a single String, so any set of values it carries must already be encoded
        ''' as text by the caller. FZO_Report and ZZO_Report have identical signatures, so only the
        ''' Action decides which report runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/FZO_Report", ReplyAction:="http://tempuri.org/ICloudRM5/FZO_ReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FZO_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/FZO_Report", ReplyAction:="http://tempuri.org/ICloudRM5/FZO_ReportResponse")>  _
        Function BeginFZO_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFZO_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' NizSkladista, NizGrupa and xNizVD are each sent as a single String element. VS is a
        ''' Short, so it must be converted explicitly from an Integer variable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/Kalo_Report", ReplyAction:="http://tempuri.org/ICloudRM5/Kalo_ReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalo_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal NizGrupa As String, ByVal xNizVD As String, ByVal VS As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Eight request parameters come before the callback and state, in the same order as
        ''' Kalo_Report.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/Kalo_Report", ReplyAction:="http://tempuri.org/ICloudRM5/Kalo_ReportResponse")>  _
        Function BeginKalo_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal NizGrupa As String, ByVal xNizVD As String, ByVal VS As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKalo_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' This call returns nothing but is still request-reply: it has a ReplyAction and is not
        ''' marked one-way. The caller therefore waits for the service's answer, and faults still
        ''' reach it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/RadniNaloziServisiranja_Zakljuci", ReplyAction:="http://tempuri.org/ICloudRM5/RadniNaloziServisiranja_ZakljuciResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub RadniNaloziServisiranja_Zakljuci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Integer)
        
        ''' <summary>
        ''' The Begin method still returns an IAsyncResult, even though the operation has no result
        ''' value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/RadniNaloziServisiranja_Zakljuci", ReplyAction:="http://tempuri.org/ICloudRM5/RadniNaloziServisiranja_ZakljuciResponse")>  _
        Function BeginRadniNaloziServisiranja_Zakljuci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' This End method is a Sub but must still be called, because it is where a fault from
        ''' RadniNaloziServisiranja_Zakljuci is thrown.
        ''' </summary>
        Sub EndRadniNaloziServisiranja_Zakljuci(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The whole Tekst string is sent in the SOAP body, so its length counts against the
        ''' binding's message size limit. myGNC and myGZ are Short, like the other numeric options.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/ImportKalkulacija_Zalrario", ReplyAction:="http://tempuri.org/ICloudRM5/ImportKalkulacija_ZalrarioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportKalkulacija_Zalrario(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/ImportKalkulacija_Zalrario", ReplyAction:="http://tempuri.org/ICloudRM5/ImportKalkulacija_ZalrarioResponse")>  _
        Function BeginImportKalkulacija_Zalrario(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportKalkulacija_Zalrario(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same signature as ImportKalkulacija_Zalrario; only the operation name and its Action
        ''' route the call to a different import on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/ImportKalkulacija_Yamamay", ReplyAction:="http://tempuri.org/ICloudRM5/ImportKalkulacija_YamamayResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportKalkulacija_Yamamay(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/ImportKalkulacija_Yamamay", ReplyAction:="http://tempuri.org/ICloudRM5/ImportKalkulacija_YamamayResponse")>  _
        Function BeginImportKalkulacija_Yamamay(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportKalkulacija_Yamamay(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' ProizvID, Datum and Valuta follow the seven parameters shared with the other Kalkulacija
        ''' imports. BeginImportKalkulacija_TekDok must list them in the same order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/ImportKalkulacija_TekDok", ReplyAction:="http://tempuri.org/ICloudRM5/ImportKalkulacija_TekDokResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportKalkulacija_TekDok(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal ProizvID As String, ByVal Datum As Date, ByVal Valuta As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/ImportKalkulacija_TekDok", ReplyAction:="http://tempuri.org/ICloudRM5/ImportKalkulacija_TekDokResponse")>  _
        Function BeginImportKalkulacija_TekDok(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal ProizvID As String, ByVal Datum As Date, ByVal Valuta As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the TekDok import; faults are thrown here.
        ''' </summary>
        Function EndImportKalkulacija_TekDok(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' This has the same arguments as ImportKalkulacija_Zalrario, so only the operation name
        ''' separates the two imports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/ImportFaktura_Zalrario", ReplyAction:="http://tempuri.org/ICloudRM5/ImportFaktura_ZalrarioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportFaktura_Zalrario(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String
        
        ''' <summary>
        ''' Keep these parameters identical to ImportFaktura_Zalrario, then the callback and state.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/ImportFaktura_Zalrario", ReplyAction:="http://tempuri.org/ICloudRM5/ImportFaktura_ZalrarioResponse")>  _
        Function BeginImportFaktura_Zalrario(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportFaktura_Zalrario(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Identical in signature to FZO_Report. Swapping the two Action strings would silently run
        ''' the other report, because both replies have the same shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/ZZO_Report", ReplyAction:="http://tempuri.org/ICloudRM5/ZZO_ReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZZO_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/ZZO_Report", ReplyAction:="http://tempuri.org/ICloudRM5/ZZO_ReportResponse")>  _
        Function BeginZZO_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndZZO_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Here SkladID is an Integer, while most other operations take a Short. A value of 40000
        ''' is accepted here but would overflow if converted with CShort for those operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/Rokovi_DT", ReplyAction:="http://tempuri.org/ICloudRM5/Rokovi_DTResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Rokovi_DT(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Sifra As String, ByVal Datum As Date, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/Rokovi_DT", ReplyAction:="http://tempuri.org/ICloudRM5/Rokovi_DTResponse")>  _
        Function BeginRokovi_DT(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Sifra As String, ByVal Datum As Date, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRokovi_DT(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' tip is a Short, so an Integer variable needs CShort under Option Strict. The DataSet and
        ''' sMessage come from the same reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/Rokovi_ZaSifru", ReplyAction:="http://tempuri.org/ICloudRM5/Rokovi_ZaSifruResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Rokovi_ZaSifru(ByVal FirmaID As String, ByVal Sifra As String, ByVal tip As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/Rokovi_ZaSifru", ReplyAction:="http://tempuri.org/ICloudRM5/Rokovi_ZaSifruResponse")>  _
        Function BeginRokovi_ZaSifru(ByVal FirmaID As String, ByVal Sifra As String, ByVal tip As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRokovi_ZaSifru(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' NizZagID is a String, while the ZagID parameters of other operations are Integer. Ids
        ''' held as numbers must be turned into text before they are passed here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/PromjeniDatumFakrPred", ReplyAction:="http://tempuri.org/ICloudRM5/PromjeniDatumFakrPredResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PromjeniDatumFakrPred(ByVal FirmaID As String, ByVal NizZagID As String, ByVal Datum As Date) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/PromjeniDatumFakrPred", ReplyAction:="http://tempuri.org/ICloudRM5/PromjeniDatumFakrPredResponse")>  _
        Function BeginPromjeniDatumFakrPred(ByVal FirmaID As String, ByVal NizZagID As String, ByVal Datum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPromjeniDatumFakrPred(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' isProizvod is a Short rather than a Boolean. Under Option Strict a Boolean must be
        ''' converted explicitly, and CShort(True) gives -1, not 1, so the value the service
        ''' receives depends on how the caller converts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/Utrosak_Materijala_Proizvoda", ReplyAction:="http://tempuri.org/ICloudRM5/Utrosak_Materijala_ProizvodaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Utrosak_Materijala_Proizvoda(ByVal FirmaID As String, ByVal Sifra As String, ByVal Od_Datuma As Date, ByVal Do_Datuma As Date, ByVal isProizvod As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/Utrosak_Materijala_Proizvoda", ReplyAction:="http://tempuri.org/ICloudRM5/Utrosak_Materijala_ProizvodaResponse")>  _
        Function BeginUtrosak_Materijala_Proizvoda(ByVal FirmaID As String, ByVal Sifra As String, ByVal Od_Datuma As Date, ByVal Do_Datuma As Date, ByVal isProizvod As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUtrosak_Materijala_Proizvoda(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The text output here is named sOdgovor rather than sMessage. The name matters because it
        ''' is the element the reply carries, so renaming it would leave the value unread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM5/Report_TopArtikli", ReplyAction:="http://tempuri.org/ICloudRM5/Report_TopArtikliResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_TopArtikli(ByVal FirmaID As String, ByVal nizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByRef sOdgovor As String) As System.Data.DataSet
        
        ''' <summary>
        ''' sOdgovor is sent with its current value, and the reply's value arrives through
        ''' EndReport_TopArtikli.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM5/Report_TopArtikli", ReplyAction:="http://tempuri.org/ICloudRM5/Report_TopArtikliResponse")>  _
        Function BeginReport_TopArtikli(ByVal FirmaID As String, ByVal nizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByRef sOdgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and overwrites the caller's sOdgovor from the same reply.
        ''' </summary>
        Function EndReport_TopArtikli(ByRef sOdgovor As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
    End Interface
    
End Namespace
