' Fills the group footer's total labels and hides the page header once after XrPageBreak1, using
' the shared bPageBreak flag.
Partial Public Class ObrazacKCV
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub GroupFooter1_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        lblZavisniSuma.Text = FormatNumber(decTotalZav, 2)
        lblFVSuma.Text = FormatNumber(decTotalFV, 2)
    End Sub

    Private Sub XrPageBreak1_AfterPrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XrPageBreak1.AfterPrint
        bPageBreak = True
    End Sub

    Private Sub PageHeader_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PageHeader.BeforePrint
        If bPageBreak Then
            bPageBreak = False
            ' The flag is cleared before cancelling, so only the first header after each break is
            ' skipped and later pages print it again.
            e.Cancel = True
        End If
    End Sub
End Class
