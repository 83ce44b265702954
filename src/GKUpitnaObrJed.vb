''' <summary>
''' Izvjestaj po obracunskim jedinicama za period (GKObrJedReport, CloudGK GKKarticeIzvjestajObrJed).
''' myPosiljalac: 0 konta, 1 kupci, 2 dobavljaci, 3 ostali; niz konta ili partnera i niz
''' obracunskih jedinica su liste sifri.
''' </summary>
Public Class GKUpitnaObrJed
    ''' <summary>
    ''' NazivIzvjestaja parses this with Val. An empty or non-numeric value, or any number other
    ''' than 1, 2 or 3, gives "ObrJed".
    ''' </summary>
    Friend myPosiljalac As String

    Private Sub GKUpitnaObrJed_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        cboVrsta.Properties.Items.AddRange(New Object() {"Detaljno", "Po grupama", "Zbirno"})
        cboVrsta.SelectedIndex = 0
        deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        chkPromet.Text = "Po definiciji"
        lblPartneri.Visible = False
        txtPartneri.Visible = False
        ' For senders 1 to 3 the first code list is labelled as partners, but txtKonta is still
        ' what is passed to the report.
        If NazivIzvjestaja() <> "ObrJed" Then lblKonta.Text = "Partneri"
    End Sub

    ''' <summary>The report name of GKObrJedReport for this sender.</summary>
    Friend Function NazivIzvjestaja() As String
        ' Val reads only the leading number, so "2" and "2x" both give "Dobavljaci", while ""
        ' gives 0 and falls through to "ObrJed".
        Select Case CInt(Val(myPosiljalac))
            Case 1 : Return "Kupci"
            Case 2 : Return "Dobavljaci"
            Case 3 : Return "Ostali"
            Case Else : Return "ObrJed"
        End Select
    End Function

    Friend Function NapraviIzvjestaj() As DevExpress.XtraReports.UI.XtraReport
        If deOdDatum.Text = "" Then deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' Math.Max turns SelectedIndex -1 (nothing selected) into 0, the "Detaljno" entry. Both
        ' code lists are trimmed before they are passed, and the sixth argument is always False.
        Return New GKObrJedReport(NazivIzvjestaja, txtKonta.Text.Trim, txtObrJed.Text.Trim, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue),
                                  False, CShort(Math.Max(cboVrsta.SelectedIndex, 0)), chkSvakiPosebno.Checked, chkPromet.Checked, chkSamoTekuci.Checked)
    End Function

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(NapraviIzvjestaj(), False)
        printTool.ShowRibbonPreview()
        ' Brings the ribbon preview window in front of the other open forms.
        printTool.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
