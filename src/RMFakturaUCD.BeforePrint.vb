' Fills in and lays out a DevExpress invoice report's footer while it prints. BeforePrint handlers
' derive net, balance and rounding labels from group summaries and the current row.
' GFNaslovi_BeforePrint shows or hides the payment and excise rows for each invoice, and restores
' the layout it cached on the first pass. AfterPrint handlers keep the material and service sums
' so that fldUkupnoFaktura can add them, which only works if both labels print before it.
Partial Class RMFakturaUCD
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Function GetBarKodNiz(Sifra As String) As String
        Return String.Empty
    End Function

    ''' <summary>
    ''' Joins every row's NP_NAZIV with commas: rows "A" and "B" give "A,B", and an empty table
    ''' gives an empty string. A blank first value is replaced by the next name without a comma.
    ''' </summary>
    Private Function GetNacinPlacanja(xDT As DataTable) As String
        Dim rezultat As String = String.Empty
        For i As Integer = 0 To xDT.Rows.Count - 1
            If String.IsNullOrWhiteSpace(rezultat) Then
                rezultat = xDT.Rows(i)("NP_NAZIV")
            Else
                rezultat = rezultat & "," & xDT.Rows(i)("NP_NAZIV")
            End If
        Next
        Return rezultat
    End Function

    Private Sub sumZaPlatiti_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles sumZaPlatiti.BeforePrint
        ' Balance is the summed gross amount minus the current row's UPLATA: 120.00 minus 50 shows
        ' "70.00".
        Dim uplata As Decimal = Convert.ToDecimal(GetCurrentColumnValue("UPLATA"))
        Dim iznosSaPDV As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult())
        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(iznosSaPDV - uplata, 2)
    End Sub

    ''' <summary>
    ''' Original note position and excise visibility, captured once so that later footers can
    ''' restore them.
    ''' </summary>
    Private napomenaLokacija As Nullable(Of Drawing.PointF)
    Private trosarinaVidljiva As Boolean

    Private Sub GFNaslovi_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GFNaslovi.BeforePrint
        ' Only the first footer captures the layout, before any later pass has moved or hidden
        ' these controls.
        If Not napomenaLokacija.HasValue Then
            napomenaLokacija = fldNapomena.LocationF
            trosarinaVidljiva = lblTrosarina.Visible
        End If
        Dim uplata As Decimal = Convert.ToDecimal(GetCurrentColumnValue("UPLATA"))
        Dim bezTr As Boolean = Convert.ToBoolean(GetCurrentColumnValue("BEZTROSARINE"))
        ' Payment and balance rows are hidden together, so a balance only appears when something
        ' was paid. Each invoice's footer sets them again, and the excise rows and note go back to
        ' the constructor's layout.
        If uplata = 0 Then
            sumUplata.Visible = False
            lbsUplata.Visible = False
            sumZaPlatiti.Visible = False
            lbsZaPlatiti.Visible = False
        Else
            sumUplata.Visible = True
            lbsUplata.Visible = True
            sumZaPlatiti.Visible = True
            lbsZaPlatiti.Visible = True
        End If
        If bezTr = True Then
            lblTrosarina.Visible = False
            sumTrosarina.Visible = False
            lblPrelevman.Visible = False
            sumPrelevman.Visible = False
            ' Moves the note to X = 0 at the excise label's height, filling the space the hidden
            ' rows leave.
            fldNapomena.LocationF = New Drawing.Point(0, CInt(lblTrosarina.LocationF.Y))
        Else
            lblTrosarina.Visible = trosarinaVidljiva
            sumTrosarina.Visible = trosarinaVidljiva
            lblPrelevman.Visible = trosarinaVidljiva
            sumPrelevman.Visible = trosarinaVidljiva
            fldNapomena.LocationF = napomenaLokacija.Value
        End If
    End Sub

    Private Sub sumIZNOSBEZ_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles sumIZNOSBEZ.BeforePrint
        ' Net amount is gross minus VAT: 122.00 minus 22.00 shows "100.00".
        Dim iznosSaPdv As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult())
        Dim pdv As Decimal = Convert.ToDecimal(sumPDV.Summary.GetResult())
        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(iznosSaPdv - pdv, 2)
    End Sub

    Private Sub sumZaokruzenje_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles sumZaokruzenje.BeforePrint
        Dim iznosSaPdv As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult())
        Dim pdv As Decimal = Convert.ToDecimal(sumPDV.Summary.GetResult())
        ' Net is rounded to two decimals first, so the label shows only rounding drift: a net of
        ' 100.004 becomes 100.00, and with item nets summing to 99.99 it shows "0.01".
        Dim iznosBezPdv As Decimal = CDec(FormatNumber(iznosSaPdv - pdv, 2))
        Dim iznosStavke As Decimal = Convert.ToDecimal(sumIZNOSBEZStavke.Summary.GetResult())

        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(iznosBezPdv - iznosStavke, 2)
    End Sub

    Private Sub fldVrijednostMaterijala_AfterPrint(sender As Object, e As EventArgs) Handles fldVrijednostMaterijala.AfterPrint
        ' Kept after printing so that fldUkupnoFaktura can add it to the service sum.
        decMaterijal = Convert.ToDecimal(fldVrijednostMaterijala.Summary.GetResult())
    End Sub

    Private Sub fldVrijednostUsluge_AfterPrint(sender As Object, e As EventArgs) Handles fldVrijednostUsluge.AfterPrint
        decUsluga = Convert.ToDecimal(fldVrijednostUsluge.Summary.GetResult())
    End Sub

    Private Sub fldUkupnoFaktura_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles fldUkupnoFaktura.BeforePrint
        ' Invoice total is the stored material sum plus the stored service sum.
        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(decMaterijal + decUsluga, 2)
    End Sub
End Class
