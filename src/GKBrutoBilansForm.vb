''' <summary>
''' Bruto bilans i srodni izvjestaji za period: myPodVrsta 0 bruto bilans (GKBrutoBilans, CloudGK
''' BrutoBilansReport), 1 PDV prijava (GKPDVObrazacReport), 101/102 bilans kupaca/dobavljaca
''' (GKBilansKupaca, CloudGK BilansKupacaReport).
''' </summary>
Public Class GKBrutoBilansForm
    Friend myPosiljalac As Integer
    ''' <summary>
    ''' Must be set before the form loads, because Load uses it to pick the title and visible
    ''' controls, and NapraviIzvjestaj uses it again to pick the report.
    ''' </summary>
    Friend myPodVrsta As Integer

    Private Sub GKBrutoBilansForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        ' The default period runs from January 1 of the current year to today.
        deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' These filters are hidden for all report kinds this form builds.
        For Each c As Control In New Control() {lblPartneri, txtPartneri, lblKonta, txtKonta, lblVrsta, cboVrsta, chkSamoTekuci}
            c.Visible = False
        Next
        ' These default captions are set first so that the 101/102 case can override
        ' chkSvakiPosebno. Case 1 hides both boxes.
        chkSvakiPosebno.Text = "Podzbirovi"
        chkPromet.Text = "Puni promet"
        Select Case myPodVrsta
            Case 1
                Text = "PDV prijava"
                lblObrJed.Text = "Broj"
                chkSvakiPosebno.Visible = False
                chkPromet.Visible = False
            Case 101, 102
                Text = If(myPodVrsta = 101, "Bilans kupaca", "Bilans dobavljaca")
                lblObrJed.Visible = False
                txtObrJed.Visible = False
                chkSvakiPosebno.Text = "Sortiraj po saldu"
            Case Else
                Text = "Bruto bilans"
        End Select
    End Sub

    Friend Function NapraviIzvjestaj() As DevExpress.XtraReports.UI.XtraReport
        ' An empty date box gets the same default as in Load, so both CDate conversions below get
        ' a date.
        If deOdDatum.Text = "" Then deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        Dim odDat As Date = CDate(deOdDatum.EditValue), doDat As Date = CDate(deDoDatum.EditValue)
        Select Case myPodVrsta
            Case 1
                ' The PDV report takes the trimmed txtObrJed text, which is labelled "Broj" in
                ' this mode.
                Return New GKPDVObrazacReport(odDat, doDat, txtObrJed.Text.Trim)
            ' Here chkSvakiPosebno means sorting by balance, as its caption set in Load says.
            Case 101, 102
                ' The partner type is the account type: 152 customers, 153 suppliers.
                Return New GKBilansKupaca(odDat, doDat, chkPromet.Checked, CShort(If(myPodVrsta = 101, 152, 153)), 0, chkSvakiPosebno.Checked)
            Case Else
                ' Only the period, txtObrJed, the two check boxes and the company's DomVal vary;
                ' the other arguments are fixed in this form.
                Return New GKBrutoBilans(0, odDat, doDat, txtObrJed.Text.Trim, chkSvakiPosebno.Checked, False, chkPromet.Checked, "", 0, GetFirma.DomVal)
        End Select
    End Function

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' A new report is built on every click, so changes made after an earlier preview are
        ' included.
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(NapraviIzvjestaj(), False)
        printTool.ShowRibbonPreview()
        ' Brings the preview in front of this form so it is not left hidden behind it.
        printTool.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
