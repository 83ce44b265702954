' Lets the user choose a fixed-asset listing type, a date and print options, then builds a
' ListReport5Grupa report and shows it in a ribbon print preview. Loading requests the
' tblStalnaSredstva lookup data, sets the localized captions and defaults the date to today.
' Printing reads the radio choice, the matching filter text box and the two check boxes.
Imports LineWin
Public Class SSUpitnaPopisiForm

    ''' <summary>
    ''' Set to True only while the Load handler runs.
    ''' </summary>
    Dim isLoading As Boolean

    Private Sub SSUpitnaPopisiForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        OnRequestSifrarnici("tblStalnaSredstva")
        Call RESURSI()
        ' The date is stored as short-date text, which the print handler turns back into a Date
        ' with CDate.
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        isLoading = False
    End Sub

    Private Sub RESURSI()
        Me.Text = LR(98, -1)    '  "list za stvarno stanje ...."
        btnIzlaz.Text = LR(56, 1)    ' izlaz
        btnPrint.Text = LR(160, 0)
        ' The radio items are addressed by position, so the group must hold at least 15 items in
        ' this order.
        RadioGrupa.Properties.Items(0).Description = LR(100, -1)    ' list za stvarno stanje
        RadioGrupa.Properties.Items(1).Description = LR(950, -1)    '  obr jeds
        RadioGrupa.Properties.Items(2).Description = LR(919, -1)    '  otpisane
        RadioGrupa.Properties.Items(3).Description = LR(1768, -1)    '  rasodovnha
        RadioGrupa.Properties.Items(4).Description = LR(920, -1)    '  promet obr/nom
        RadioGrupa.Properties.Items(5).Description = LR(406, -1)    ' promet nom/obr
        RadioGrupa.Properties.Items(6).Description = LR(290, -1)    '  opis
        RadioGrupa.Properties.Items(7).Description = LR(145, -1) & " " & LR(47, -1)     '  konto nabavke
        RadioGrupa.Properties.Items(8).Description = LR(747, -1)    '  konto amortizacije
        RadioGrupa.Properties.Items(9).Description = LR(748, -1)    '  konto otpisa
        RadioGrupa.Properties.Items(10).Description = LR(750, -1)    '  konto rashoda
        RadioGrupa.Properties.Items(11).Description = LR(145, -1) & " " & LR(47, -1)     '  konto nab
        RadioGrupa.Properties.Items(12).Description = LR(1003, -1) & "/" & LR(66, -1)    '  promet obr/konto
        RadioGrupa.Properties.Items(13).Description = LR(66, -1) & "/" & LR(1003, -1)    '  promet konto/obr
        RadioGrupa.Properties.Items(14).Description = LR(1192, -1)    ' "naOMENE"  
        lblStanjeNaDan.Text = LR(104, -1) & ":"    ' stanje na dan

        chkSvakoPosebno.Text = LR(2311, -1)
        cePoDatumuNaloga.Text = "po Datumu Naloga"
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Call Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        Dim strPodGrupa As String = ""
        ' Only radio values 6 to 10 take a filter text, each from its own box. For example, value
        ' 8 passes txtKontoAmortizacije.Text, while every other value passes an empty string.
        If RadioGrupa.EditValue = 6 Then
            strPodGrupa = txtOPIS.Text
        ElseIf RadioGrupa.EditValue = 7 Then
            strPodGrupa = txtKontoNabavke.Text
        ElseIf RadioGrupa.EditValue = 8 Then
            strPodGrupa = txtKontoAmortizacije.Text
        ElseIf RadioGrupa.EditValue = 9 Then
            strPodGrupa = txtKontoIspravke.Text
        ElseIf RadioGrupa.EditValue = 10 Then
            strPodGrupa = txtKontoRashoda.Text
        End If

        Dim intID As Short = CShort(RadioGrupa.EditValue)
        If cePoDatumuNaloga.Checked Then intID += 32

        ' The report gets the raw radio value as a Short, the chosen date, the filter text,
        ' Nothing and the two check box flags.
        Dim rep1 As DevExpress.XtraReports.UI.XtraReport = New ListReport5Grupa("StalnaListe", CShort(RadioGrupa.EditValue), CDate(deDatum.EditValue),
                          strPodGrupa, Nothing, chkSvakoPosebno.Checked, chkBezIznosa.Checked)

        Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(rep1, False)

        tool.ShowRibbonPreview()
    End Sub
End Class
