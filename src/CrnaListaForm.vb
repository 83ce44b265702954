' Shows a license notice whose wording depends on GL_CRNALISTA and on which buttons are visible.
' The Load handler first sets button visibility from GL_PSIFRA and the user's rights in the
' current firm, then calls Resursi, which reads that visibility to choose the sentences. Pregled
' Stanja opens a KarticaReport in ribbon preview, and PayNow opens a web page with GL_PSIFRA
' appended.
Imports DevExpress.XtraReports.UI

Public Class CrnaListaForm
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnDetalji_Click(sender As Object, e As EventArgs) Handles btnDetalji.Click
        Dim rpt As XtraReport
        Dim dDat As Date
        ' Builds the first of January of the current year; day and month are both 1, so the
        ' day-month order of the string cannot change the result.
        dDat = CDate("1-1-" & Year(Now))
        dDat = FMDT(dDat, DateFormat.ShortDate)

        ' GL_PSIFRA and the year-start date are passed along with the firm name and "KM".
        rpt = New KarticaReport("Kupci", GL_PSIFRA, dDat, GetFirma.FirmaIme, "KM", False, False, Date.MinValue, 0, False, True, False, 0)
        Dim pt As New ReportPrintTool(rpt, False)
        pt.ShowRibbonPreview()
        ' Raises the preview window so it is not left behind this form.
        pt.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub btnPayNow_Click(sender As Object, e As EventArgs) Handles btnPayNow.Click
        System.Diagnostics.Process.Start("https://www.payportal.example/ba/KarticePlacanje/" & GL_PSIFRA)
    End Sub


    Private Sub CrnaListaForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Visibility must be settled before Resursi runs, because the message text checks
        ' btnDetalji.Visible and btnPayNow.Visible.
        If String.IsNullOrWhiteSpace(GL_PSIFRA) = True Then
            btnDetalji.Visible = False
            btnPayNow.Visible = False
        ElseIf GetUser.UserRights(gFirmaGUID).IsAdmin OrElse GetUser.UserRights(gFirmaGUID).Sistemski > 0 OrElse GetUser.UserRights(gFirmaGUID).GK = 5 Then
            btnDetalji.Visible = True
            btnPayNow.Visible = False
        Else
            btnDetalji.Visible = False
            btnPayNow.Visible = False
        End If

        Resursi()
    End Sub
    Private Sub Resursi()
        Me.Text = "Licenca"
        ' Only the value 2 selects the second exit caption.
        If GL_CRNALISTA <> 2 Then
            btnIzlaz.Text = LR(580, 0)
        Else
            btnIzlaz.Text = LR(56, 0)
        End If
        btnDetalji.Text = "&Pregled Stanja"

        Dim SB As String = ""

        SB &= "Poštovani," & vbNewLine & vbNewLine
        ' The value 0 gives a thank-you, 1 gives an upcoming-expiry warning, and any other value
        ' is treated as an expired license.
        If GL_CRNALISTA = 0 Then
            SB &= "Hvala što izmirujete svoje obaveze na vrijeme." & vbNewLine
        ElseIf GL_CRNALISTA = 1 Then
            SB &= "Uskoro će Vam isteći licenca za korištenje programa." & vbNewLine
            SB &= "Da bi nesmetano nastavili raditi u sistemu molimo" & vbNewLine
            SB &= "Vas da izmirite svoje obaveze." & vbNewLine
            If btnPayNow.Visible Then
                SB &= "Svoje obaveze možete odmah platiti kreditnom " & vbNewLine
                SB &= "karticom koristeći opciju PayNow. " & vbNewLine
            End If
        Else
            SB &= "Istekla Vam je licenca za korištenje programa." & vbNewLine
            SB &= "Da bi nesmetano nastavili raditi u sistemu molimo" & vbNewLine
            SB &= "Vas da izmirite svoje obaveze." & vbNewLine
            If btnPayNow.Visible Then
                SB &= "Svoju obavezu možete odmah platiti kreditnom " & vbNewLine
                SB &= "karticom koristeći opciju PayNow. " & vbNewLine
            End If
        End If
        If btnDetalji.Visible Then SB &= vbNewLine & "Svoje stanje možete vidjeti na Pregled Stanja." & vbNewLine

        Me.lblUpozorenje.Text = SB

    End Sub
End Class
