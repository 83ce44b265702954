' Members of KontaBudzetForm that its other pieces use but none declares.

Partial Public Class KontaBudzetForm

    ''' <summary>
    ''' The month totals (budget plus rebalance, the Ukupno column) and the year totals of the
    ''' budget, the rebalance and both, from the twelve month editors of each.
    ''' </summary>
    Private Sub Racunaj()
        Dim ceB() As DevExpress.XtraEditors.CalcEdit = {ceB01, ceB02, ceB03, ceB04, ceB05, ceB06, ceB07, ceB08, ceB09, ceB10, ceB11, ceB12}
        Dim ceR() As DevExpress.XtraEditors.CalcEdit = {ceR01, ceR02, ceR03, ceR04, ceR05, ceR06, ceR07, ceR08, ceR09, ceR10, ceR11, ceR12}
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

End Class
