' Supplies lookup helpers and BeforePrint handlers for the RMFakturaJUR report. The helpers join
' barcode and payment-method names into comma-separated strings, choose the place of issue, and
' map an index to a name from a string array. The handlers recompute footer figures from the
' summaries sumIZNOSSA, sumPDV and sumIZNOSBEZStavke. They also show or hide footer labels based
' on the current row's UPLATA and BEZTROSARINE columns. On its first run, GFNaslovi_BeforePrint
' saves the note field's position and the excise label's visibility so that later runs can restore
' them.
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI

Partial Public Class RMFakturaJUR
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Stays null until the first GFNaslovi_BeforePrint run stores the position fldNapomena had at
    ''' that time.
    ''' </summary>
    Private napomenaLocationF As Nullable(Of System.Drawing.PointF)
    ''' <summary>
    ''' Visibility of lblTrosarina, saved together with napomenaLocationF.
    ''' </summary>
    Private trosarinaVisible As Boolean

    Private Function GetBarKodNiz(Sifra As String) As String
        Dim ReturnValue As String = String.Empty
        Dim dt_barkodovi As New DataTable("Barkodovi")
        Dim SB As New System.Text.StringBuilder
        dt_barkodovi = classArtikalBarkodovi.DajSveBarkodove_Linq(Sifra)
        ' With no rows the result is an empty string; otherwise the ART_BARKOD values are joined
        ' in row order, so rows "A" and "B" give "A,B".
        If dt_barkodovi.Rows.Count > 0 Then
            For i As Integer = 0 To dt_barkodovi.Rows.Count - 1
                If SB.Length = 0 Then
                    SB.Append(dt_barkodovi.Rows(i).Item("ART_BARKOD"))
                Else
                    SB.Append("," & dt_barkodovi.Rows(i).Item("ART_BARKOD"))
                End If
            Next
            ReturnValue = SB.ToString
        End If
        Return ReturnValue
    End Function

    Private Function GetNacinPlacanja(xDT As DataTable) As String
        Dim ReturnValue As String = String.Empty
        For i As Integer = 0 To xDT.Rows.Count - 1
            ' Because the test is for blank text, a blank first NP_NAZIV lets the next name start
            ' without a leading comma.
            If String.IsNullOrWhiteSpace(ReturnValue) Then
                ReturnValue = xDT.Rows(i).Item("NP_NAZIV")
            Else
                ReturnValue = ReturnValue & "," & xDT.Rows(i).Item("NP_NAZIV")
            End If
        Next
        Return ReturnValue
    End Function

    Private Function GetMjestoIzdavanja(isFU As Boolean, Konto As Short) As String
        Dim ReturnValue As String = String.Empty
        ' A true isFU uses the company's city; otherwise the warehouse city is used only when
        ' SKH_InUse is set, with the company's city as the fallback.
        If isFU Then
            ReturnValue = GetFirma.GradIme
        Else
            Dim cKonto As New classSklad(Konto)
            If cKonto.SKH_InUse Then
                ReturnValue = cKonto.SKH_GradIme
            Else
                ReturnValue = GetFirma.GradIme
            End If
            cKonto.Dispose()
        End If
        Return ReturnValue
    End Function

    Friend Function Isporuke_GetNacinaIsporuke_Naziv(NI As Short) As String
        Dim ReturnValue As String = ""
        Dim iIndeks As Short = 0
        Dim item As String
        Dim nizIsporukeNacin() As String = Get_nizIsporukeNacin()
        ' Counts positions while walking the array, so NI = 2 returns the third element; a
        ' negative or too-large NI returns "".
        For Each item In nizIsporukeNacin
            If iIndeks = NI Then
                ReturnValue = item
                Exit For
            End If
            iIndeks = iIndeks + 1
        Next
        Return ReturnValue
    End Function

    Friend Function Isporuke_GetStatusIsporuke_Naziv(SI As Short) As String
        Dim ReturnValue As String = ""
        Dim iIndeks As Short = 0
        Dim item As String
        ' Same positional lookup as above, over nizIsporukeStatus.
        For Each item In nizIsporukeStatus
            If iIndeks = SI Then
                ReturnValue = item
                Exit For
            End If
            iIndeks = iIndeks + 1
        Next
        Return ReturnValue
    End Function

    Private Sub sumZaPlatiti_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles sumZaPlatiti.BeforePrint
        Dim ZP As Decimal, UplataPU0 As Decimal = Convert.ToDecimal(GetCurrentColumnValue("UPLATA")), IznosSAN As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult())
        ' Amount due is the summary total minus the current row's UPLATA, for example 150.00 -
        ' 100.00 = 50.00.
        ZP = IznosSAN - UplataPU0
        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(ZP, 2)
    End Sub

    Private Sub GFNaslovi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GFNaslovi.BeforePrint
        Dim UplataPU0 As Decimal = Convert.ToDecimal(GetCurrentColumnValue("UPLATA"))
        Dim BezTr As Boolean = Convert.ToBoolean(GetCurrentColumnValue("BEZTROSARINE"))
        ' With no payment received, the payment and amount-due lines are hidden. Otherwise they
        ' are shown.
        If UplataPU0 = 0 Then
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
        ' The values are saved only once, before any move, so the restore branch always returns to
        ' the first-seen layout.
        If Not napomenaLocationF.HasValue Then
            napomenaLocationF = fldNapomena.LocationF
            trosarinaVisible = lblTrosarina.Visible
        End If

        If BezTr Then
            lblTrosarina.Visible = False
            sumTrosarina.Visible = False
            lblPrelevman.Visible = False
            sumPrelevman.Visible = False
            ' Moves the note up to the Y of the hidden excise label at X = 0, filling the gap left
            ' by the hidden rows.
            fldNapomena.LocationF = New Point(0, CInt(lblTrosarina.LocationF.Y))
        Else
            ' Restores the saved visibility rather than forcing True, so labels that were hidden
            ' at first capture stay hidden.
            lblTrosarina.Visible = trosarinaVisible
            sumTrosarina.Visible = trosarinaVisible
            lblPrelevman.Visible = trosarinaVisible
            sumPrelevman.Visible = trosarinaVisible
            fldNapomena.LocationF = napomenaLocationF.Value
        End If
    End Sub

    Private Sub sumIZNOSBEZ_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles sumIZNOSBEZ.BeforePrint
        Dim iznosSA As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult())
        Dim PDV As Decimal = Convert.ToDecimal(sumPDV.Summary.GetResult())

        ' The net figure is the gross summary minus the VAT summary.
        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(iznosSA - PDV, 2)
    End Sub

    Private Sub sumZaokruzenje_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles sumZaokruzenje.BeforePrint
        Dim iznosSA As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult())
        Dim PDV As Decimal = Convert.ToDecimal(sumPDV.Summary.GetResult())
        ' Rounds the net total to two decimals the same way sumIZNOSBEZ displays it. The
        ' difference from the summed per-line net amounts is the rounding, for example 100.00 -
        ' 99.99 = 0.01.
        Dim iznosBEZ As Decimal = CDec(FormatNumber(iznosSA - PDV, 2))

        Dim iznosBEZstavke As Decimal = Convert.ToDecimal(sumIZNOSBEZStavke.Summary.GetResult())

        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(iznosBEZ - iznosBEZstavke, 2)
    End Sub

End Class
