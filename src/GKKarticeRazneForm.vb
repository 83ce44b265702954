''' <summary>
''' Kartice razne: kartice konta za izabrana konta, partnere i obracunske jedinice u periodu
''' (KarticaReportGrupe "KarticeKonta", CloudGK KarticeIzvjestajBrziByte), po izboru sortirane po
''' dokumentu.
''' </summary>
Public Class GKKarticeRazneForm

    Private Sub GKKarticeRazneForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        ' The selected index, not the text, is passed to the report in NapraviIzvjestaj, so
        ' reordering these items changes the report requested.
        cboVrsta.Properties.Items.AddRange(New Object() {"Detaljno", "Po grupama", "Zbirno"})
        cboVrsta.SelectedIndex = 0
        deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        chkPromet.Text = "Sortiraj po dokumentu"
    End Sub

    Friend Function NapraviIzvjestaj() As DevExpress.XtraReports.UI.XtraReport
        ' Empty dates are refilled with the same defaults the form loads with, so the CDate calls
        ' below never get an empty editor.
        If deOdDatum.Text = "" Then deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' Math.Max turns an unselected combo (-1) into 0, the first item.
        Return New KarticaReportGrupe("KarticeKonta", txtPartneri.Text.Trim, txtObrJed.Text.Trim, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue),
                                      False, CShort(Math.Max(cboVrsta.SelectedIndex, 0)), chkSvakiPosebno.Checked, chkSamoTekuci.Checked,
                                      txtKonta.Text.Trim, False, GetFirma.DomVal, chkPromet.Checked)
    End Function

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' A new report is built on each click, so the preview always uses the current filters.
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(NapraviIzvjestaj(), False)
        printTool.ShowRibbonPreview()
        printTool.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
