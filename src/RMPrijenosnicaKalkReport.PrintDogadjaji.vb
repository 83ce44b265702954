' Multiplies two row fields into a third, keeps a running sum of it over printed rows, and shows
' that sum in each group footer before resetting it for the next group.
Imports LineWin
Partial Public Class RMPrijenosnicaKalkReport
    Inherits DevExpress.XtraReports.UI.XtraReport



    Private Sub fldZavisniV_AfterPrint(sender As Object, e As EventArgs) Handles fldZavisniV.AfterPrint
        ' Added after the row prints, so the footer sees the sum of rows already printed.
        decTotalZav += Convert.ToDecimal(fldZavisniV.Text)
    End Sub

    Private Sub fldNaziv_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles fldNaziv.BeforePrint
        Try
            ' Example: 1.5 and 4 give "6.00".
            fldZavisniV.Text = FormatNumber(CDbl(fldZavTR.Text) * CDbl(fldKolicina.Text), 2)
        Catch ex As Exception
            ' Empty or non-numeric input shows 0.00 instead of failing.
            fldZavisniV.Text = FormatNumber(0, 2)
        End Try

    End Sub

    Private Sub GroupFooter1_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.AfterPrint
        ' Reset after the footer prints so the next group starts from zero.
        decTotalZav = 0
    End Sub

    Private Sub GroupFooter1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        fldZavisniSuma.Text = FormatNumber(decTotalZav, 2)
    End Sub

End Class
