' Members of SlanjeEmailaCCForm that its code uses but does not declare.

Partial Public Class SlanjeEmailaCCForm

    ''' <summary>True when the text is one well-formed e-mail address (System.Net.Mail.MailAddress accepts it as it stands).</summary>
    Private Function IsValidEmail(ByVal adresa As String) As Boolean
        If String.IsNullOrWhiteSpace(adresa) Then Return False
        Try
            Dim m As New System.Net.Mail.MailAddress(adresa)
            Return m.Address = adresa
        Catch ex As FormatException
            Return False
        End Try
    End Function

End Class
