' Fills the computed contribution totals of a DevExpress report just before their labels print, by
' reading amounts from other labels' text and writing back sums formatted to two decimals. The
' handler for lblDoprinosiRadnik sets every worker, employer, per-type, overall and FBiH total in
' one pass, so those labels get their text only when it runs. lblBrutoX shows lblBruto minus
' lblBrutoY, or blank when either cannot convert.
Partial Public Class PLSpecifikacijaFBiHRSReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Only lblPIOR is checked for blank; the other source labels must hold decimal text, or CDec
    ''' throws.
    ''' </summary>
    Private Sub lblDoprinosiRadnik_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles lblDoprinosiRadnik.BeforePrint
        If Not String.IsNullOrWhiteSpace(lblPIOR.Text) Then
            lblDoprinosiRadnik.Text =
            FormatNumber(CDec(lblPIOR.Text) + CDec(lblZDRR.Text) + CDec(lblNEZR.Text), 2)

            ' Blank additional-contribution labels get a formatted zero so the employer and
            ' overall sums can convert them.
            If String.IsNullOrWhiteSpace(lblPIODOD.Text) Then
                lblPIODOD.Text = FormatNumber(0, 2)
            End If
            If String.IsNullOrWhiteSpace(lblZDRDOD.Text) Then
                lblZDRDOD.Text = FormatNumber(0, 2)
            End If

            lblDoprinosiFirma.Text =
            FormatNumber(
            CDec(lblPIOF.Text) + CDec(lblZDRF.Text) + CDec(lblNEZF.Text) + CDec(lblPIODOD.Text) + CDec(lblZDRDOD.Text), 2)

            lblPIOTotal.Text =
            FormatNumber(
            CDec(lblPIOR.Text) + CDec(lblPIOF.Text), 2)

            lblZDRTotal.Text =
            FormatNumber(
            CDec(lblZDRR.Text) + CDec(lblZDRF.Text), 2)

            lblNEZTotal.Text =
            FormatNumber(
            CDec(lblNEZR.Text) + CDec(lblNEZF.Text), 2)

            lblUkupnoDoprinosi.Text =
            FormatNumber(
            CDec(lblPIOF.Text) + CDec(lblZDRF.Text) + CDec(lblNEZF.Text) + CDec(lblPIODOD.Text) + CDec(lblZDRDOD.Text) +
            CDec(lblPIOR.Text) + CDec(lblZDRR.Text) + CDec(lblNEZR.Text) + CDec(lblPorez.Text), 2)
            ' Posebna stopa
            Dim ZDRTFBiH As Decimal = FormatNumber((CDec(lblZDRR.Text) + CDec(lblZDRF.Text)) * 0.102D, 2)
            ' The ZDR total is scaled by 0.102 and rounded: for example 100 + 50 = 150 gives
            ' 15.30.
            lblZDRTotalFBiH.Text = ZDRTFBiH

            ' The NEZ total is scaled by 0.3: 10 + 10 = 20 gives 6.00.
            Dim NEZTFBiH As Decimal = FormatNumber((CDec(lblNEZR.Text) + CDec(lblNEZF.Text)) * 0.3D, 2)
            lblNEZTotalFBiH.Text = NEZTFBiH

            ' Only ZDR and NEZ are scaled; PIO and tax count in full, and the additional
            ' contributions are left out.
            lblUkupnoDoprinosiFBIH.Text =
            FormatNumber(ZDRTFBiH + NEZTFBiH + CDec(lblPIOR.Text) + CDec(lblPIOF.Text) + CDec(lblPorez.Text), 2)

        Else
            ' lblZDRDOD is not reset in this branch.
            lblDoprinosiRadnik.Text = FormatNumber(0, 2)
            lblPIODOD.Text = FormatNumber(0, 2)
            lblDoprinosiFirma.Text = FormatNumber(0, 2)
            lblPIOTotal.Text = FormatNumber(0, 2)
            lblZDRTotal.Text = FormatNumber(0, 2)
            lblNEZTotal.Text = FormatNumber(0, 2)
            lblUkupnoDoprinosi.Text = FormatNumber(0, 2)
            lblZDRTotalFBiH.Text = FormatNumber(0, 2)
            lblNEZTotalFBiH.Text = FormatNumber(0, 2)
            lblUkupnoDoprinosiFBIH.Text = FormatNumber(0, 2)
        End If
    End Sub

    Private Sub lblBrutoX_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles lblBrutoX.BeforePrint
        Try
            ' Any conversion failure, such as a blank label, leaves lblBrutoX empty instead of
            ' stopping the print.
            lblBrutoX.Text = FormatNumber((CDec(lblBruto.Text) - CDec(lblBrutoY.Text)), 2)
        Catch ex As Exception
            lblBrutoX.Text = ""
        End Try
    End Sub
End Class
