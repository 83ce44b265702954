' Fills each row's value labels on a DevExpress report before they print, adds the printed net
' value to a running sum, and has the group footer show the sums and then zero them for the next
' group. A flag set by the page break hides the next page header once.
Imports System.Drawing.Printing

Partial Public Class RMKalkulacijeLReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub lblFVNeto_AfterPrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFVNeto.AfterPrint
        ' Runs after the label prints, so it adds the text set in lblFV_BeforePrint, which is 0.00
        ' when that calculation failed.
        decTotalFVNeto += Convert.ToDecimal(lblFVNeto.Text)
    End Sub

    Private Sub lblFV_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblFV.BeforePrint
        Try
            lblFV.Text = FormatNumber(CDbl(fldFC.Text) * CDbl(fldUlaz.Text), 2)
            lblZavisniV.Text = FormatNumber(CDbl(fldZavisni.Text) * CDbl(fldUlaz.Text), 2)
            ' Net value applies the percent discount, for example 10 × 3 × (1 − 20/100) = 24.00.
            lblFVNeto.Text = FormatNumber(CDbl(fldFC.Text) * CDbl(fldUlaz.Text) * (1 - (CDbl(fldPopustPos.Text) / 100)), 2)
        Catch ex As Exception
            ' Any unparsable field zeroes all three labels together.
            lblFV.Text = FormatNumber(0, 2)
            lblZavisniV.Text = FormatNumber(0, 2)
            lblFVNeto.Text = FormatNumber(0, 2)
        End Try
    End Sub

    Private Sub GroupFooter1_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.AfterPrint
        ' Cleared only after the footer prints, so the footer still shows this group's sums.
        decTotalZav = 0
        decTotalFV = 0
        decTotalFVNeto = 0
    End Sub

    Private Sub GroupFooter1_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        lblZavisniSuma.Text = FormatNumber(decTotalZav, 2)
        lblFVSuma.Text = FormatNumber(decTotalFV, 2)
        lblFVNetoSuma.Text = FormatNumber(decTotalFVNeto, 2)
        Try
            lblPopustSuma.Text = FormatNumber(decTotalFV - decTotalFVNeto, 2)
        Catch
            lblPopustSuma.Text = ""
        End Try

    End Sub

    Private Sub XrPageBreak1_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrPageBreak1.AfterPrint
        bPageBreak = True
    End Sub

    Private Sub PageHeader_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles PageHeader.BeforePrint
        If bPageBreak Then
            bPageBreak = False
            ' Cancelling hides the header only on the page right after the explicit break.
            e.Cancel = True
        End If
    End Sub


End Class
