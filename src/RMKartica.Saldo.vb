' Partial report code for RMKartica that fills header labels and computes footer balances. As each
' detail row prints, the AfterPrint handlers add the row's quantity and NV values into shared
' running totals. ReportFooter_BeforePrint then reads those totals to show the quantity balance
' and the average price. The Saldo label handlers work differently: they use the report's own
' summary results. Every event handler also replaces the cost-related labels with "-" when the
' current user's Profit right for gFirmaGUID is 0.
Partial Public Class RMKartica
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region "-----Declarations-----"
#End Region 'Declarations

#Region "----FixedResursi-----"
    Private Sub FixedResursi()
        ' The user label shows the first name plus the first letter of the surname and a period;
        ' for example, a surname starting with K gives "K. ".
        txtMojaFirma.Text = modMain.GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If modMain.GetFirma.DatumNaDokumentima = True Then
            ' The current time is added only when the company prints dates on documents.
            txtUser.Text = modMain.GetUser.Ime & " " & Strings.Left(modMain.GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = modMain.GetUser.Ime & " " & Strings.Left(modMain.GetUser.Prezime, 1) & ". "
        End If
    End Sub

#End Region 'FixedResursi

#Region "----Footer----"

    Private Sub ReportFooter_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        ' The balance is the difference between the totals accumulated by the row AfterPrint
        ' handlers, so it is only correct once every detail row has printed.
        fldStanje.Text = FormatNumber(decUlaz - decIzlaz, gK)
        ' The zero check tests the formatted text, not the raw difference. A balance that is
        ' exactly zero, or that rounds to zero at gK digits, skips the division.
        If CDec(fldStanje.Text) <> 0 Then
            ' Average price is the NV balance divided by the quantity balance. For example, NV
            ' totals 1000 and 400 over quantities 50 and 20 give 600 / 30 = 20, formatted to gNC
            ' digits.
            fldprosNC.Text = FormatNumber((decUlazNV - decIzlazNV) / (decUlaz - decIzlaz), gNC)
        Else
            fldprosNC.Text = FormatNumber(0, gNC)
        End If
        'userAccess
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            fldStanje.Text = "-"
            fldSaldoNV.Text = "-"
            fldUlazNV.Text = "-"
            fldIzlazNV.Text = "-"
            fldprosNC.Text = "-"
            fldNC.Text = "-"
            fldNC3.Text = "-"
        End If
    End Sub

    Private Sub fldSaldoNV_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles fldSaldoNV.BeforePrint
        Dim sumUlazNV, sumIzlazNV As Decimal
        ' Convert.ToDecimal turns an empty (Nothing) summary result into 0.
        sumUlazNV = Convert.ToDecimal(fldSumUlazNV.Summary.GetResult)
        sumIzlazNV = Convert.ToDecimal(fldSumIzlazNV.Summary.GetResult)
        ' The sender is the label being printed, and it is always formatted to 2 decimals, unlike
        ' the gK and gNC precision used in the footer.
        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(sumUlazNV - sumIzlazNV, 2)
        'userAccess
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            fldStanje.Text = "-"
            ' This handler writes its own balance just above and then blanks it again when the
            ' right is 0.
            fldSaldoNV.Text = "-"
            fldUlazNV.Text = "-"
            fldIzlazNV.Text = "-"
            fldprosNC.Text = "-"
            fldNC.Text = "-"
            fldNC3.Text = "-"
        End If
    End Sub

    Private Sub fldSaldoVPV_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles fldSaldoVPV.BeforePrint
        Dim sumUlazVPV, sumIzlazVPV As Decimal
        sumUlazVPV = Convert.ToDecimal(fldSumUlazVPV.Summary.GetResult)
        sumIzlazVPV = Convert.ToDecimal(fldSumIzlazVPV.Summary.GetResult)
        ' fldSaldoVPV is not in the blanked list, so the VPV balance stays visible to users
        ' without the Profit right.
        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(sumUlazVPV - sumIzlazVPV, 2)
        'userAccess
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            fldStanje.Text = "-"
            fldSaldoNV.Text = "-"
            fldUlazNV.Text = "-"
            fldIzlazNV.Text = "-"
            fldprosNC.Text = "-"
            fldNC.Text = "-"
            fldNC3.Text = "-"
        End If
    End Sub

    Private Sub fldSaldoMPV_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles fldSaldoMPV.BeforePrint
        Dim sumUlazMPV, sumIzlazMPV As Decimal
        sumUlazMPV = Convert.ToDecimal(fldSumUlazMPV.Summary.GetResult)
        sumIzlazMPV = Convert.ToDecimal(fldSumIzlazMPV.Summary.GetResult)
        ' Same as the VPV balance: the MPV balance is not blanked by the access check.
        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(sumUlazMPV - sumIzlazMPV, 2)
        'userAccess
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            fldStanje.Text = "-"
            fldSaldoNV.Text = "-"
            fldUlazNV.Text = "-"
            fldIzlazNV.Text = "-"
            fldprosNC.Text = "-"
            fldNC.Text = "-"
            fldNC3.Text = "-"
        End If
    End Sub

#End Region 'Footer

    Private Sub fldUlaz_AfterPrint(sender As Object, e As EventArgs) Handles fldUlaz.AfterPrint
        ' IsNumeric skips blank or non-numeric row text, so only numeric values add to decUlaz.
        If IsNumeric(fldUlaz.Text) Then
            decUlaz += Convert.ToDecimal(NullToNula(fldUlaz.Text))
        End If
        'userAccess
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            fldStanje.Text = "-"
            fldSaldoNV.Text = "-"
            fldUlazNV.Text = "-"
            fldIzlazNV.Text = "-"
            fldprosNC.Text = "-"
            fldNC.Text = "-"
            fldNC3.Text = "-"
        End If
    End Sub

    Private Sub fldIzlaz_AfterPrint(sender As Object, e As EventArgs) Handles fldIzlaz.AfterPrint
        If IsNumeric(fldIzlaz.Text) Then
            ' decIzlaz is subtracted from decUlaz in the footer, so each printed row lowers the
            ' balance.
            decIzlaz += Convert.ToDecimal(NullToNula(fldIzlaz.Text))
        End If
        'userAccess
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            fldStanje.Text = "-"
            fldSaldoNV.Text = "-"
            fldUlazNV.Text = "-"
            fldIzlazNV.Text = "-"
            fldprosNC.Text = "-"
            fldNC.Text = "-"
            fldNC3.Text = "-"
        End If
    End Sub

    Private Sub fldIzlazNV_AfterPrint(sender As Object, e As EventArgs) Handles fldIzlazNV.AfterPrint
        If IsNumeric(fldIzlazNV.Text) Then
            ' The NV totals feed only the average price in the footer.
            decIzlazNV += Convert.ToDecimal(NullToNula(fldIzlazNV.Text))
        End If
        'userAccess
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            fldStanje.Text = "-"
            fldSaldoNV.Text = "-"
            fldUlazNV.Text = "-"
            fldIzlazNV.Text = "-"
            fldprosNC.Text = "-"
            fldNC.Text = "-"
            fldNC3.Text = "-"
        End If
    End Sub

    Private Sub fldUlazNV_AfterPrint(sender As Object, e As EventArgs) Handles fldUlazNV.AfterPrint
        If IsNumeric(fldUlazNV.Text) Then
            ' The totals add up once per printed row; AfterPrint runs after the row's text is set,
            ' so the value read is the one that was printed.
            decUlazNV += Convert.ToDecimal(NullToNula(fldUlazNV.Text))
        End If
        'userAccess
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            fldStanje.Text = "-"
            fldSaldoNV.Text = "-"
            fldUlazNV.Text = "-"
            fldIzlazNV.Text = "-"
            fldprosNC.Text = "-"
            fldNC.Text = "-"
            fldNC3.Text = "-"
        End If
    End Sub
End Class
