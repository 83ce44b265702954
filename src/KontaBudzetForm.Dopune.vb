' Members of KontaBudzetForm that its other pieces use but none declares.

Partial Public Class KontaBudzetForm

    ''' <summary>The twelve month editors of the budget (ceB01 to ceB12).</summary>
    Private Function EditoriBudzeta() As DevExpress.XtraEditors.CalcEdit()
        Return {ceB01, ceB02, ceB03, ceB04, ceB05, ceB06, ceB07, ceB08, ceB09, ceB10, ceB11, ceB12}
    End Function

    ''' <summary>The twelve month editors of the rebalance (ceR01 to ceR12).</summary>
    Private Function EditoriRebalansa() As DevExpress.XtraEditors.CalcEdit()
        Return {ceR01, ceR02, ceR03, ceR04, ceR05, ceR06, ceR07, ceR08, ceR09, ceR10, ceR11, ceR12}
    End Function

    ''' <summary>
    ''' The month totals (budget plus rebalance, the Ukupno column) and the year totals of the
    ''' budget, the rebalance and both, from the twelve month editors of each.
    ''' </summary>
    Private Sub Racunaj()
        Dim ceB() As DevExpress.XtraEditors.CalcEdit = EditoriBudzeta()
        Dim ceR() As DevExpress.XtraEditors.CalcEdit = EditoriRebalansa()
        Dim txtM() As DevExpress.XtraEditors.TextEdit = {txt01, txt02, txt03, txt04, txt05, txt06, txt07, txt08, txt09, txt10, txt11, txt12}
        Dim ukupnoB As Decimal = 0D
        Dim ukupnoR As Decimal = 0D
        For i As Integer = 0 To 11
            Dim b As Decimal = CDec(NullToNesto(ceB(i).EditValue, 0))
            Dim r As Decimal = CDec(NullToNesto(ceR(i).EditValue, 0))
            txtM(i).Text = FormatNumber(b + r, 2)
            ukupnoB += b
            ukupnoR += r
        Next
        txtTB.Text = FormatNumber(ukupnoB, 2)
        txtTR.Text = FormatNumber(ukupnoR, 2)
        txtTT.Text = FormatNumber(ukupnoB + ukupnoR, 2)
    End Sub

    ''' <summary>Opens the focused budget row in the editor: its account (fixed), unit and the twelve budget and rebalance amounts.</summary>
    Private Sub Izmjeni()
        If Not btnIzmjeni.Enabled OrElse GView.FocusedRowHandle < 0 Then Exit Sub
        Dim red As DataRow = GView.GetDataRow(GView.FocusedRowHandle)
        isNew = False
        LockBasicWindow(True)
        ClearFields()
        myID = CInt(red("ID"))
        txtKonto.Text = NullToPrazno(red("KONTO"))
        lbnKonto.Text = NullToPrazno(red("Opis"))
        txtObrJed.Text = NullToPrazno(red("OBRJED"))
        Dim oj As DataRow = classObrJed.cacheObrJed.Rows.Find(txtObrJed.Text)
        If oj IsNot Nothing Then lbnObrJed.Text = NullToPrazno(oj("OJ_NAZIV"))
        Dim ceB() As DevExpress.XtraEditors.CalcEdit = EditoriBudzeta()
        Dim ceR() As DevExpress.XtraEditors.CalcEdit = EditoriRebalansa()
        For i As Integer = 0 To 11
            ceB(i).EditValue = NullToNula(red("B" & (i + 1).ToString("00")))
            ceR(i).EditValue = NullToNula(red("R" & (i + 1).ToString("00")))
        Next
        Racunaj()
        txtKonto.Enabled = False
        ceB01.Select() : ceB01.Focus()
    End Sub

    ''' <summary>Deletes the focused budget row through CloudBudzet after the question; an answer from the service is its error.</summary>
    Private Sub Brisi()
        If Not btnBrisi.Enabled OrElse GView.FocusedRowHandle < 0 Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(GView.GetFocusedRowCellValue(colKonto)), "", LR(21, -1), False)
        If gYesNo = False Then Exit Sub
        Dim id As Integer = CInt(GView.GetFocusedRowCellValue(colID))
        If Pozovi(Prijavi(New CloudBudzet.CloudBudzetClient, "CloudBudzet"), Function(ws) ws.Budzet_Brisi(gFirmaGUID, id), "KontaBudzetForm-Brisi") Then PopulateGrid()
    End Sub

    ''' <summary>
    ''' Saves the row in the editor through CloudBudzet (new or the one opened, for the year shown in
    ''' lblGodina) and returns to the grid; the account is required.
    ''' </summary>
    Private Sub Snimi()
        If txtKonto.Text.Trim = "" Then
            WarningMessage(LR(176, -1) & vbNewLine & " - " & lblKonto.Text)
            txtKonto.Focus()
            Exit Sub
        End If
        Dim b() As DevExpress.XtraEditors.CalcEdit = EditoriBudzeta()
        Dim r() As DevExpress.XtraEditors.CalcEdit = EditoriRebalansa()
        Dim godina As Integer = CInt(lblGodina.Text)
        If Not Pozovi(Prijavi(New CloudBudzet.CloudBudzetClient, "CloudBudzet"), Function(ws)
                                                                                 Dim poruka As String = String.Empty
                                                                                 ws.Budzet_Snimi(gFirmaGUID, isNew, myID, godina, txtKonto.Text.Trim, txtObrJed.Text.Trim,
                                                                                                 NullToNula(b(0).EditValue), NullToNula(r(0).EditValue), NullToNula(b(1).EditValue), NullToNula(r(1).EditValue),
                                                                                                 NullToNula(b(2).EditValue), NullToNula(r(2).EditValue), NullToNula(b(3).EditValue), NullToNula(r(3).EditValue),
                                                                                                 NullToNula(b(4).EditValue), NullToNula(r(4).EditValue), NullToNula(b(5).EditValue), NullToNula(r(5).EditValue),
                                                                                                 NullToNula(b(6).EditValue), NullToNula(r(6).EditValue), NullToNula(b(7).EditValue), NullToNula(r(7).EditValue),
                                                                                                 NullToNula(b(8).EditValue), NullToNula(r(8).EditValue), NullToNula(b(9).EditValue), NullToNula(r(9).EditValue),
                                                                                                 NullToNula(b(10).EditValue), NullToNula(r(10).EditValue), NullToNula(b(11).EditValue), NullToNula(r(11).EditValue), poruka)
                                                                                 Return poruka
                                                                             End Function, "KontaBudzetForm-Snimi") Then Exit Sub
        Sviraj("STAVKA")
        PopulateGrid()
        LockBasicWindow(False)
        ButtonsEnabled()
    End Sub

    ''' <summary>The grid of the budget, as the code lists print theirs (PrintableComponentLink1 on GControl).</summary>
    Private Sub Printaj()
        PrintajLink(PrintableComponentLink1, LookAndFeel)
    End Sub

    ''' <summary>
    ''' Spreads the year total of the given month editors (as Racunaj adds them) evenly over the twelve
    ''' months, rounded to 2 decimals; December takes the rounding remainder. The totals follow.
    ''' </summary>
    Private Sub Rasporedi(ByVal editori() As DevExpress.XtraEditors.CalcEdit)
        Dim ukupno As Decimal = editori.Sum(Function(ce) CDec(NullToNesto(ce.EditValue, 0)))
        Dim mjesecno As Decimal = Math.Round(ukupno / 12D, 2)
        For i As Integer = 0 To 10
            editori(i).EditValue = mjesecno
        Next
        editori(11).EditValue = ukupno - mjesecno * 11D
        Racunaj()
    End Sub

    Private Sub cmdRaporediBudget_Click(sender As Object, e As EventArgs) Handles cmdRaporediBudget.Click
        Rasporedi(EditoriBudzeta())
    End Sub

    Private Sub cmdRaporediRebalans_Click(sender As Object, e As EventArgs) Handles cmdRaporediRebalans.Click
        Rasporedi(EditoriRebalansa())
    End Sub

End Class
