' Declares the client-side WCF contract for the reports service, whose operations are called
' through a proxy or channel implementing this interface. SlanjeMaila_ZbirneFakture exchanges
' ZbirneReq and ZbirneResp message objects, while the other four pass plain parameters that WCF
' wraps into the request; one returns a Byte() array and three return String. Calls are
' independent request-reply exchanges with no shared state.
Namespace CloudReports
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudReports.ICloudReports")>  _
    Public Interface ICloudReports
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReports/SlanjeMaila_ZbirneFakture", ReplyAction:="http://tempuri.org/ICloudReports/SlanjeMaila_ZbirneFaktureResponse")>  _
        Function SlanjeMaila_ZbirneFakture(ByVal request As LineWin.CloudReports.ZbirneReq) As LineWin.CloudReports.ZbirneResp
        
        ''' <summary>
        ''' ServiceKnownTypeAttribute registers Object() so the args parameter, declared as an
        ''' Object array, can be serialized into the request message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReports/OpenReportCloud_PDFByte", ReplyAction:="http://tempuri.org/ICloudReports/OpenReportCloud_PDFByteResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function OpenReportCloud_PDFByte(ByVal FirmaID As String, ByVal DXReportName As String, ByVal args() As Object, ByVal Jezik As String, ByVal MyDocType_0PDF_1XLS_2DOC As Short, ByRef sMessage As String) As Byte()
        
        ''' <summary>
        ''' Takes the same report arguments as OpenReportCloud_PDFByte plus e-mail address, subject,
        ''' body and CC fields, and returns a String alongside the ByRef sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReports/OpenReportCloud_SendMail", ReplyAction:="http://tempuri.org/ICloudReports/OpenReportCloud_SendMailResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function OpenReportCloud_SendMail(ByVal FirmaID As String, ByVal DXReportName As String, ByVal PDFName As String, ByVal args() As Object, ByVal Jezik As String, ByVal MyDocType_0PDF_1XLS_2DOC As Short, ByVal xEmail As String, ByVal xSubject As String, ByVal xBody As String, ByVal xCC As String, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' Same parameter list as OpenReportCloud_SendMail without the e-mail address, subject,
        ''' body and CC fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReports/OpenReportCloud_SendMail_Pojedinacno", ReplyAction:="http://tempuri.org/ICloudReports/OpenReportCloud_SendMail_PojedinacnoResponse"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(Object()))>  _
        Function OpenReportCloud_SendMail_Pojedinacno(ByVal FirmaID As String, ByVal DXReportName As String, ByVal PDFName As String, ByVal args() As Object, ByVal Jezik As String, ByVal MyDocType_0PDF_1XLS_2DOC As Short, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' Every parameter is a String, so this operation needs no known-type registration, and it
        ''' returns its result without a ByRef message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReports/Slanje_Emaila_Dokument", ReplyAction:="http://tempuri.org/ICloudReports/Slanje_Emaila_DokumentResponse")>  _
        Function Slanje_Emaila_Dokument(ByVal FirmaID As String, ByVal DocName As String, ByVal DDC As String, ByVal eMail As String, ByVal Subject As String, ByVal Body As String, ByVal CCLista As String) As String
        
    End Interface
    
End Namespace
