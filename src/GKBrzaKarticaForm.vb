''' <summary>
''' Brza kartica jednog konta, partnera, stalnog sredstva ili usluge na dan (KarticaReport,
''' CloudGK KarticeIzvjestajiBrzi). myPosiljalac: 0 konta, 1 kupci, 2 dobavljaci, 3 ostali,
''' 4 stalna sredstva, 6 usluge.
''' </summary>
Public Class GKBrzaKarticaForm
    ''' <summary>
    ''' NapraviIzvjestaj and NazivIzvjestaja parse this with Val, so any value that does not read as
    ''' 1, 2, 3, 4 or 6 selects Konta.
    ''' </summary>
    Friend myPosiljalac As String

    Private Sub GKBrzaKarticaForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        lblPartneri.Text = "Sifra"
        lblDoDatum.Text = "Na dan"
        deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' Only the code and the date are used. chkPromet and chkSamoTekuci stay visible because
        ' both are passed to the report.
        For Each c As Control In New Control() {lblKonta, txtKonta, lblObrJed, txtObrJed, lblOdDatum, deOdDatum, lblVrsta, cboVrsta, chkSvakiPosebno}
            c.Visible = False
        Next
        Text = "Brza kartica - " & NazivIzvjestaja()
    End Sub

    ''' <summary>The report name of KarticaReport for this sender.</summary>
    Friend Function NazivIzvjestaja() As String
        ' For example, "2" selects Dobavljaci, while 5 has no case and selects Konta.
        Select Case CInt(Val(myPosiljalac))
            Case 1 : Return "Kupci"
            Case 2 : Return "Dobavljaci"
            Case 3 : Return "Ostali"
            Case 4 : Return "StalnoSredstvo"
            Case 6 : Return "Usluga"
            Case Else : Return "Konta"
        End Select
    End Function

    Friend Function NapraviIzvjestaj() As DevExpress.XtraReports.UI.XtraReport
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        Dim sifra As String = txtPartneri.Text.Trim
        Dim naziv As String = ""
        ' Only an account code has its name looked up. For every other kind, the report gets an
        ' empty name.
        If NazivIzvjestaja() = "Konta" Then naziv = New classKonta(sifra).NazivKonta
        Return New KarticaReport(NazivIzvjestaja, sifra, CDate(deDoDatum.EditValue), naziv, GetFirma.DomVal, chkPromet.Checked, chkSamoTekuci.Checked)
    End Function

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' NapraviIzvjestaj does not check the code itself, so this check must come before it
        ' builds the report.
        If txtPartneri.Text.Trim = "" Then
            WarningMessage("Unesite sifru.")
            Exit Sub
        End If
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(NapraviIzvjestaj(), False)
        printTool.ShowRibbonPreview()
        printTool.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
