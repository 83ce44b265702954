' Computes derived amounts on a contributions specification report at print time by reading other
' labels' text as decimals and writing formatted sums back. The BeforePrint event of
' lblDoprinosiRadnik drives a single pass that fills the worker, firm, per-kind and grand totals.
' lblBrutoX gets its own difference. Each result is formatted to two decimals, and both handlers
' rely on the source labels already holding numeric text when they run.
Imports DevExpress.XtraReports.UI

Partial Public Class PLSpecifikacijaFBiHReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Labels read or written by the contribution handler: the R-suffixed amounts feed the worker
    ''' sum, and the F and DOD amounts feed the firm sum.
    ''' </summary>
    Friend WithEvents lblNEZR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZDRR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDoprinosiRadnik As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZDRDOD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIODOD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNEZF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZDRF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIOF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDoprinosiFirma As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Fills every contribution total in one pass. A blank lblPIOR counts as no data, so each total
    ''' is set to 0.00 instead of being parsed.
    ''' </summary>
    Private Sub lblDoprinosiRadnik_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles lblDoprinosiRadnik.BeforePrint
        If Not String.IsNullOrWhiteSpace(CType(lblPIOR, XRFieldEmbeddableControl).Text) Then
            ' Adds the three worker amounts, e.g. 170.00 + 125.00 + 15.00 gives 310.00. CDec
            ' throws on blank or non-numeric text, and nothing here catches it.
            CType(lblDoprinosiRadnik, XRFieldEmbeddableControl).Text = FormatNumber(CDec(CType(lblPIOR, XRFieldEmbeddableControl).Text) + CDec(CType(lblZDRR, XRFieldEmbeddableControl).Text) + CDec(CType(lblNEZR, XRFieldEmbeddableControl).Text), 2)

            ' Blank DOD labels become 0.00 before the sums below parse them, so these two amounts
            ' may be missing without CDec failing.
            If String.IsNullOrWhiteSpace(CType(lblPIODOD, XRFieldEmbeddableControl).Text) Then
                CType(lblPIODOD, XRFieldEmbeddableControl).Text = FormatNumber(0, 2)
            End If
            If String.IsNullOrWhiteSpace(CType(lblZDRDOD, XRFieldEmbeddableControl).Text) Then
                CType(lblZDRDOD, XRFieldEmbeddableControl).Text = FormatNumber(0, 2)
            End If

            ' The firm sum adds the two DOD amounts to the three F amounts.
            CType(lblDoprinosiFirma, XRFieldEmbeddableControl).Text = FormatNumber(CDec(CType(lblPIOF, XRFieldEmbeddableControl).Text) + CDec(CType(lblZDRF, XRFieldEmbeddableControl).Text) + CDec(CType(lblNEZF, XRFieldEmbeddableControl).Text) + CDec(CType(lblPIODOD, XRFieldEmbeddableControl).Text) + CDec(CType(lblZDRDOD, XRFieldEmbeddableControl).Text), 2)

            ' Each per-kind total adds the worker part and the firm part of one contribution.
            CType(lblPIOTotal, XRFieldEmbeddableControl).Text = FormatNumber(CDec(CType(lblPIOR, XRFieldEmbeddableControl).Text) + CDec(CType(lblPIOF, XRFieldEmbeddableControl).Text), 2)
            CType(lblZDRTotal, XRFieldEmbeddableControl).Text = FormatNumber(CDec(CType(lblZDRR, XRFieldEmbeddableControl).Text) + CDec(CType(lblZDRF, XRFieldEmbeddableControl).Text), 2)
            CType(lblNEZTotal, XRFieldEmbeddableControl).Text = FormatNumber(CDec(CType(lblNEZR, XRFieldEmbeddableControl).Text) + CDec(CType(lblNEZF, XRFieldEmbeddableControl).Text), 2)

            ' The grand total equals the worker sum plus the firm sum plus lblPorez.
            CType(lblUkupnoDoprinosi, XRFieldEmbeddableControl).Text = FormatNumber(CDec(CType(lblPIOF, XRFieldEmbeddableControl).Text) + CDec(CType(lblZDRF, XRFieldEmbeddableControl).Text) + CDec(CType(lblNEZF, XRFieldEmbeddableControl).Text) + CDec(CType(lblPIODOD, XRFieldEmbeddableControl).Text) + CDec(CType(lblZDRDOD, XRFieldEmbeddableControl).Text) + CDec(CType(lblPIOR, XRFieldEmbeddableControl).Text) + CDec(CType(lblZDRR, XRFieldEmbeddableControl).Text) + CDec(CType(lblNEZR, XRFieldEmbeddableControl).Text) + CDec(CType(lblPorez, XRFieldEmbeddableControl).Text), 2)

        Else
            CType(lblDoprinosiRadnik, XRFieldEmbeddableControl).Text = FormatNumber(0, 2)
            CType(lblPIODOD, XRFieldEmbeddableControl).Text = FormatNumber(0, 2)
            CType(lblDoprinosiFirma, XRFieldEmbeddableControl).Text = FormatNumber(0, 2)

            CType(lblPIOTotal, XRFieldEmbeddableControl).Text = FormatNumber(0, 2)
            CType(lblZDRTotal, XRFieldEmbeddableControl).Text = FormatNumber(0, 2)
            CType(lblNEZTotal, XRFieldEmbeddableControl).Text = FormatNumber(0, 2)

            CType(lblUkupnoDoprinosi, XRFieldEmbeddableControl).Text = FormatNumber(0, 2)

        End If
    End Sub

    Private Sub lblBrutoX_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles lblBrutoX.BeforePrint
        Try
            ' Shows lblBruto minus lblBrutoY, e.g. 1000.00 - 400.00 gives 600.00.
            CType(lblBrutoX, XRFieldEmbeddableControl).Text = FormatNumber(CDec(CType(lblBruto, XRFieldEmbeddableControl).Text) - CDec(CType(lblBrutoY, XRFieldEmbeddableControl).Text), 2)
        Catch ex As Exception
            ' Any parse failure, such as a blank source label, leaves this label empty instead of
            ' stopping the report.
            CType(lblBrutoX, XRFieldEmbeddableControl).Text = ""
        End Try
    End Sub

End Class
