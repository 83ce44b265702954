''' <summary>
''' Salda konta: za izabrani period, partnere, konta i obracunske jedinice prikazuje
''' KarticaReportGrupe (CloudGK KarticeIzvjestajBrzi*Byte / KontaPartneriIzvjestajByte).
''' myPosiljalac: 0 konta, 1 kupci, 2 dobavljaci, 3 ostali, 4 stalna sredstva, 5 partner-konto,
''' 7 kupci-dobavljaci.
''' </summary>
Public Class GKUpitnaSaldoKonta
    ''' <summary>
    ''' Parsed with Val, so an empty or non-numeric value reads as 0 and both the caption and the
    ''' report name fall back to the accounts case.
    ''' </summary>
    Friend myPosiljalac As String

    Private Sub GKUpitnaSaldoKonta_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        ' Item order matters: the selected index 0, 1 or 2 is the value NapraviIzvjestaj passes to
        ' the report.
        cboVrsta.Properties.Items.AddRange(New Object() {"Detaljno", "Po grupama", "Zbirno"})
        cboVrsta.SelectedIndex = 0
        deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        chkPromet.Visible = False
        ' Codes outside the listed ones, such as 6, leave the designer caption unchanged.
        Select Case CInt(Val(myPosiljalac))
            Case 0 : Text = "Kartice konta"
            Case 1 : Text = "Saldo konti kupaca"
            Case 2 : Text = "Saldo konti dobavljaca"
            Case 3 : Text = "Saldo konti ostalih"
            Case 4 : Text = "Kartice stalnih sredstava"
            Case 5 : Text = "Partner - konto"
            Case 7 : Text = "Kupci - dobavljaci"
        End Select
    End Sub

    ''' <summary>The report name of KarticaReportGrupe for this sender.</summary>
    Friend Function NazivIzvjestaja() As String
        Select Case CInt(Val(myPosiljalac))
            Case 1 : Return "SaldoKontiKupaca"
            Case 2 : Return "SaldoKontiDobavljaca"
            Case 3 : Return "SaldoKontiOstali"
            Case 4 : Return "KarticeStalna"
            Case 5 : Return "KontaPartner"
            Case 7 : Return "KupDob"
            ' Covers 0 as well as any unlisted code; for example 6 also gives KarticeKonta.
            Case Else : Return "KarticeKonta"
        End Select
    End Function

    Friend Function NapraviIzvjestaj() As DevExpress.XtraReports.UI.XtraReport
        ' Emptied dates fall back to the load defaults before they are converted.
        If deOdDatum.Text = "" Then deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' Math.Max turns an unselected combo (-1) into 0, the first item "Detaljno"; the three
        ' False arguments are constant here.
        Return New KarticaReportGrupe(NazivIzvjestaja, txtPartneri.Text.Trim, txtObrJed.Text.Trim, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue),
                                      False, CShort(Math.Max(cboVrsta.SelectedIndex, 0)), chkSvakiPosebno.Checked, chkSamoTekuci.Checked,
                                      txtKonta.Text.Trim, False, GetFirma.DomVal, False)
    End Function

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' The report is built anew on each click, so it uses the filter values current at that
        ' moment.
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(NapraviIzvjestaj(), False)
        printTool.ShowRibbonPreview()
        printTool.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
