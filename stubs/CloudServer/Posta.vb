' Stand-in cloud server: the reports' mail service (CloudReports OpenReportCloud_SendMail: the templates' notices of
' FaktureSchedule, an invoice's electronic e-mail of FaktureForm). The mail goes out as the service's SMTP client sends it,
' here to a pickup folder (Store.PostaFolder: CloudServer/Posta under the user's local application data), one .eml file a
' mail: from the company's SMTPFrom setting (SMTPSettingsForm, kept by SaveFirmaSettings), to xEmail, a copy to each address
' of xCC (";" between them), with the subject and the HTML body sent. The report itself (DXReportName with its arguments,
' as PDFName) is not made here (the server has no report engine): the mail goes without it. Without a sender, or with an
' address that is none, nothing is sent and the answer's sMessage says why. A kept document mailed from the VAT books
' (Slanje_Emaila_Dokument: the document DDC, as UploadDocument kept it, attached as DocName, to eMail with a copy to CCLista)
' goes the same way.
Imports System.IO
Imports System.Net.Mail

Partial Public Class Store

    ''' <summary>The folder the mails are delivered to.</summary>
    Public Shared ReadOnly Property PostaFolder As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "CloudServer", "Posta")
        End Get
    End Property

    ''' <summary>The answer of the mail service, or Nothing for any other operation.</summary>
    Private Function Posta(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim dokument = op.Name = "Slanje_Emaila_Dokument"
        If Not (op.Contract = "ICloudReports" AndAlso (op.Name = "OpenReportCloud_SendMail" OrElse dokument)) Then Return Nothing
        Dim prilog As Byte() = Nothing
        Dim posiljalac As String = Nothing
        SyncLock _lock
            Dim postavke = Kept(firma, "FirmaSettings", False)
            If postavke IsNot Nothing AndAlso postavke.Tables.Count > 0 AndAlso postavke.Tables(0).Columns.Contains("Naziv") Then
                posiljalac = postavke.Tables(0).Rows.Cast(Of DataRow)().Where(Function(r) Convert.ToString(r("Naziv")) = "SMTPFrom").Select(Function(r) Convert.ToString(r("Value1"))).FirstOrDefault()
            End If
            If dokument Then _dokumenti.TryGetValue(firma & "|" & Convert.ToString(ulaz("DDC")).Replace("\", "/"), prilog)
        End SyncLock
        Dim poruka = ""
        If String.IsNullOrWhiteSpace(posiljalac) Then
            poruka = "SMTPFrom"
        Else
            Try
                Using m As New MailMessage()
                    m.From = New MailAddress(posiljalac)
                    m.To.Add(New MailAddress(Convert.ToString(ulaz(If(dokument, "eMail", "xEmail"))).Trim()))
                    For Each cc In Convert.ToString(ulaz(If(dokument, "CCLista", "xCC"))).Split(";"c).Select(Function(x) x.Trim()).Where(Function(x) x <> "")
                        m.CC.Add(New MailAddress(cc))
                    Next
                    m.Subject = Convert.ToString(ulaz(If(dokument, "Subject", "xSubject")))
                    m.Body = Convert.ToString(ulaz(If(dokument, "Body", "xBody")))
                    If prilog IsNot Nothing Then m.Attachments.Add(New Attachment(New MemoryStream(prilog), Convert.ToString(ulaz("DocName"))))
                    m.IsBodyHtml = True
                    Directory.CreateDirectory(PostaFolder)
                    Using smtp As New SmtpClient() With {.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory, .PickupDirectoryLocation = PostaFolder}
                        smtp.Send(m)
                    End Using
                End Using
            Catch ex As FormatException
                poruka = ex.Message
            End Try
        End If
        Return New Dictionary(Of String, Object) From {{"", poruka}, {"sMessage", poruka}}
    End Function

End Class
