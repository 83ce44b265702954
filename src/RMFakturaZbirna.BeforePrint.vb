' Fills in the invoice's group-footer totals at print time and decides which footer rows appear.
' Each summary label's BeforePrint handler derives its text from other report summaries: amount
' still due, net amount, and the rounding gap between the rounded net total and the summed
' per-line nets. The footer handler hides the payment rows and the excise rows when they do not
' apply. On its first run it saves the note field's design-time position and the excise label's
' visibility in the two fields, so later groups can restore them. Two helpers look up a place of
' issue and a joined barcode list.
Imports DevExpress.XtraReports.Parameters
Imports System.Math
Imports DevExpress.BarCodes.Native

Imports DevExpress.XtraPrinting.BarCode


Partial Public Class RMFakturaZbirna
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Stays Nothing until the first footer print; after that it holds the note field's designed
    ''' location for restoring.
    ''' </summary>
    Private ptNapomena As Nullable(Of PointF)
    ''' <summary>
    ''' Design-time visibility of the excise label, captured together with the note position.
    ''' </summary>
    Private bTrosarina As Boolean

    ''' <summary>
    ''' Uses the warehouse's city when that warehouse record is flagged in use, otherwise the
    ''' company's city.
    ''' </summary>
    Private Function GetMjestoIzdavanja(ByVal Konto As Int16) As String
        Dim mjestoIzdavanja As String = String.Empty
        Dim sklad As New classSklad(Konto)

        If sklad.SKH_InUse = True Then
            mjestoIzdavanja = sklad.SKH_GradIme
        Else
            mjestoIzdavanja = modMain.GetFirma.GradIme
        End If

        sklad.Dispose()
        Return mjestoIzdavanja
    End Function


    ''' <summary>
    ''' An item with barcode rows A, B and C yields "A,B,C"; an item with no rows yields an empty
    ''' string.
    ''' </summary>
    Private Function GetBarKodNiz(ByVal Sifra As String) As String
        Dim barKod As String = String.Empty
        Dim dtBarKod As New DataTable("Barkodovi")
        Dim x As Int32
        Dim strBuilde As New System.Text.StringBuilder

        dtBarKod = classArtikalBarkodovi.DajSveBarkodove_Linq(Sifra)

        If dtBarKod.Rows.Count > 0 Then
            For x = 0 To dtBarKod.Rows.Count - 1
                ' Only the first value is added without a leading comma.
                If strBuilde.Length = 0 Then
                    strBuilde.Append(dtBarKod.Rows(x).Item("ART_BARKOD"))
                Else
                    strBuilde.Append("," & dtBarKod.Rows(x).Item("ART_BARKOD"))
                End If
            Next

            barKod = strBuilde.ToString
        End If

        Return barKod
    End Function

    Private Sub sumZaPlatiti_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles sumZaPlatiti.BeforePrint
        Dim uplata As Decimal = Convert.ToDecimal(GetCurrentColumnValue("UPLATA"))
        Dim ukupno As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult)

        ' For example, a total of 120.00 with a payment of 20.00 prints 100.00.
        Dim razlika As Decimal = ukupno - uplata

        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(razlika, 2)
    End Sub

    Private Sub GFNaslovi_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GFNaslovi.BeforePrint
        Dim uplata As Decimal = Convert.ToDecimal(GetCurrentColumnValue("UPLATA"))
        Dim beztrosarine As Boolean = Convert.ToBoolean(GetCurrentColumnValue("BEZTROSARINE"))
        ' Captures the original layout only once, before any group has moved the note or hidden
        ' the labels.
        If Not ptNapomena.HasValue Then
            ptNapomena = fldNapomena.LocationF
            bTrosarina = lblTrosarina.Visible
        End If

        ' A zero payment, or MyVrsta equal to 2, hides both the payment rows and the amount-due
        ' rows.
        If uplata = 0 OrElse MyVrsta = 2 Then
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

        If beztrosarine = True Then
            lblTrosarina.Visible = False
            sumTrosarina.Visible = False
            lblPrelevman.Visible = False
            sumPrelevman.Visible = False

            ' Moves the note up to X 0 on the hidden excise row's line, closing the gap.
            fldNapomena.LocationF = New Point(0, CInt(lblTrosarina.LocationF.Y))
        Else
            ' Restores the designed visibility instead of forcing True, so rows hidden at design
            ' time stay hidden.
            lblTrosarina.Visible = bTrosarina
            sumTrosarina.Visible = bTrosarina
            lblPrelevman.Visible = bTrosarina
            sumPrelevman.Visible = bTrosarina
            fldNapomena.LocationF = ptNapomena.Value
        End If
    End Sub

    Private Sub sumIZNOSBEZ_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles sumIZNOSBEZ.BeforePrint
        Dim MP As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult)
        Dim PDV As Decimal = Convert.ToDecimal(sumPDV.Summary.GetResult)

        Dim iznosBez As Decimal = MP - PDV

        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(iznosBez, 2)
    End Sub

    Private Sub sumZaokruzenje_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles sumZaokruzenje.BeforePrint
        Dim MP As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult)
        Dim PDV As Decimal = Convert.ToDecimal(sumPDV.Summary.GetResult)

        ' The net total is rounded to two decimals first. For example, a net of 83.33 against
        ' per-line nets summing to 83.32 prints 0.01.
        Dim ukupno As Decimal = CDec(FormatNumber(MP - PDV, 2))

        Dim iznosBez As Decimal = Convert.ToDecimal(sumIZNOSBEZStavke.Summary.GetResult)

        Dim zaokruz As Decimal = ukupno - iznosBez

        CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = FormatNumber(zaokruz, 2)
    End Sub
End Class
