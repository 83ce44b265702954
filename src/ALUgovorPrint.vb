' Builds the HTML body of a printable contract when the report is constructed. The constructor
' loads the contract header from the CloudAlati web service using the auto-login credentials. It
' then builds markup in a StringBuilder from the company data returned by GetFirma and the partner
' fields in the first row. The result goes to the rich label lblTekstTopRich. If the service call
' fails, that label shows the HTML-encoded exception text instead.
Imports DevExpress.XtraReports.UI

Public Class ALUgovorPrint

    ''' <summary>
    ''' Only VrstaIzvjestaja 0 produces contract text; any other value, or an empty result, leaves
    ''' the label with empty HTML. TipKupDob sets the roles: 0 makes the own company DOBAVLJAČ and
    ''' the partner KUPAC, 1 swaps them, and any other value adds no role phrase.
    ''' </summary>
    Public Sub New(UgovorID As Integer, VrstaIzvjestaja As Short, TipKupDob As Short)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The same builder holds either the exception text or the contract markup, whichever path
        ' runs.
        Dim sb As New System.Text.StringBuilder

        Dim _client As New CloudAlati.CloudAlatiClient
        _client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _client.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint address is replaced with the URI that Get_BL_Service_URI returns for the
        ' service name.
        _client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim dtUgovor As New DataTable("Ugovor")

        Try
            ' Only the first table of the returned DataSet is read, and below only its first row.
            dtUgovor = _client.Ugovori_GetZagData(gFirmaGUID, UgovorID).Tables(0)
            _client.Close()
        Catch ex As Exception
            ' Abort is used because a faulted WCF channel cannot be closed gracefully. Exiting
            ' here also skips the final assignment and the Dispose call.
            _client.Abort()
            sb.Append(ex.ToString)
            lblTekstTopRich.Text = ""
            ' Encoding makes the exception text display literally instead of being parsed as
            ' markup.
            lblTekstTopRich.Html = System.Net.WebUtility.HtmlEncode(sb.ToString())
            Exit Sub
        End Try

        If Not dtUgovor Is Nothing AndAlso dtUgovor.Rows.Count > 0 Then
            If VrstaIzvjestaja = 0 Then
                sb.Append("<font face='Tahoma' size='2'>")
                sb.Append("<center><big><big>")
                sb.Append("UGOVOR BROJ:" & NullToPrazno(dtUgovor.Rows(0)("UG_BROJUGOVORA")) & "<br><br>")
                sb.Append("</big></big></center>")
                sb.Append("<center>")
                sb.Append("DATUM:" & dtUgovor.Rows(0)("UG_DATUMUGOVORA") & "<br><br>")
                sb.Append("</center>")
                sb.Append("<center><strong>")
                sb.Append(NullToPrazno(dtUgovor.Rows(0)("UG_NASLOV")) & "<br>")
                sb.Append("</strong></center>")

                sb.Append("<br><br>")
                sb.Append("Zaključen između:<br>")
                sb.Append("<br>")
                ' GetFirma is called once per field rather than being cached.
                sb.Append("<strong>" & GetFirma().FirmaIme & "</strong>")
                sb.Append(", " & GetFirma().Adresa & ", " & GetFirma().ZIP & " " & GetFirma().GradIme & ", ")
                sb.Append("JIB:" & GetFirma().JIB & ", kojeg zastupa " & GetFirma().Direktor)
                If TipKupDob = 0 Then
                    sb.Append(", u daljem tekstu DOBAVLJAČ.<br>")
                ElseIf TipKupDob = 1 Then
                    sb.Append(", u daljem tekstu KUPAC.<br>")
                End If
                sb.Append("<br>")
                sb.Append("<br>i<br><br>")
                sb.Append("<strong>" & dtUgovor.Rows(0)("P_NAZIV") & "</strong>")
                sb.Append(", " & NullToPrazno(dtUgovor.Rows(0)("P_ULICA")) & ", " & dtUgovor.Rows(0)("P_ZIP") & " " & dtUgovor.Rows(0)("G_GRADIME") & ", ")
                sb.Append("JIB:" & NullToPrazno(dtUgovor.Rows(0)("P_JIB")) & ", kojeg zastupa " & NullToPrazno(dtUgovor.Rows(0)("P_DIREKTOR")))

                If TipKupDob = 0 Then
                    sb.Append(", u daljem tekstu KUPAC.<br>")
                ElseIf TipKupDob = 1 Then
                    sb.Append(", u daljem tekstu DOBAVLJAČ.<br>")
                End If

                sb.Append("<center>")
                sb.Append("Član 1.<br><br>")
                sb.Append("</center>")
                sb.Append("Ugovorne strane su se dogovorile o isporuci dobara i usluga iz priloga OB-01 koji je sastavni dio ovog ugovora.")

                sb.Append("<br><br>")

                sb.Append("<center>")
                sb.Append("Član 2.<br><br>")
                sb.Append("</center>")
                ' NullToNula turns a missing total into 0. FormatNumber with two decimals follows
                ' regional settings, so 1234.5 shows as 1,234.50 under en-US, followed by the
                ' domestic currency.
                sb.Append("Vrijednost dobara i usluga iz ovog ugovora su:" & FormatNumber(NullToNula(dtUgovor.Rows(0)("UG_TOTALVRIJEDNOST")), 2, , , ) & " " & GetFirma().DomVal & ".")

                sb.Append("<br><br>")

                sb.Append("<center>")
                sb.Append("Član 3.<br><br>")
                sb.Append("</center>")
                sb.Append("Za sve evenualne sporove nadležan je općinski/opštinski sud DOBAVLJAČA.")

                sb.Append("<br><br>")

                sb.Append("<center>")
                sb.Append("Član 4.<br><br>")
                sb.Append("</center>")
                sb.Append("Ovaj ugovor je urađen u 2 (dva) ista primjerka od kojih svaka od strana zadržava po 1 (jedan).")

                sb.Append("<br><br>")

                ' The end-date section is emitted only when the field is non-empty after
                ' NullToPrazno.
                If NullToPrazno(dtUgovor.Rows(0)("UG_ZAVRSETKA")) <> "" Then
                    sb.Append("<center>")
                    sb.Append("Datum završetka.<br><br>")
                    sb.Append("</center>")
                    sb.Append("Planirani datum završetka je: " & FormatDateTime(dtUgovor.Rows(0)("UG_ZAVRSETKA"), DateFormat.ShortDate) & " godine.")
                    sb.Append("<br><br>")
                End If



                If NullToPrazno(dtUgovor.Rows(0)("UG_NAPOMENA")) <> "" Then
                    sb.Append("<center>")
                    sb.Append("Završne odredbe.<br><br>")
                    sb.Append("</center>")
                    ' The note is appended without encoding, so any markup it contains is
                    ' rendered.
                    sb.Append(dtUgovor.Rows(0)("UG_NAPOMENA"))
                    sb.Append("<br><br>")
                End If


                sb.Append("</font>")
            Else
            End If
        End If


        ' Text is cleared before Html is set, the same order as in the error path.
        lblTekstTopRich.Text = ""
        lblTekstTopRich.Html = sb.ToString()
        ' The table can be disposed here because the markup has already been passed to the label
        ' as a string.
        dtUgovor.Dispose()

    End Sub


End Class
