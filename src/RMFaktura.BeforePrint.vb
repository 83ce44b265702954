' Fills the invoice report's computed text just before each part prints. Helper functions build
' comma-joined lists of article barcodes and payment-method names, choose the place of issue and
' create fonts. BeforePrint handlers derive the amount due, the net total and the rounding
' difference from the report's own summaries. The group-footer handler shows or hides the payment
' and excise rows for each record. On its first call it saves the note's designed position and the
' excise label's designed visibility, so later records can restore them after a record that moved
' or hid them.
Partial Public Class RMFaktura
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Function GetBarKodNiz(Sifra As String) As String

        GetBarKodNiz = String.Empty

        Dim dtBarKodovi As New DataTable("Barkodovi")
        Dim strListOfBarKodovi As New Text.StringBuilder
        ' When the firm's PracenjeFEFO setting is 3, an 11-character code is cut to its first five
        ' characters before lookup, so "12345ABCDEF" looks up "12345".
        If GetFirma().PracenjeFEFO = 3 And Sifra.Length = 11 Then
            Sifra = Sifra.Substring(0, 5)
        End If

        dtBarKodovi = classArtikalBarkodovi.DajSveBarkodove_Linq(Sifra)

        If dtBarKodovi.Rows.Count > 0 Then
            For i As Integer = 0 To dtBarKodovi.Rows.Count - 1
                ' Only the first barcode goes in without a leading comma, so two rows give
                ' "111,222"; with no rows the function returns the empty string.
                If strListOfBarKodovi.Length = 0 Then
                    strListOfBarKodovi.Append(dtBarKodovi.Rows(i).Item("ART_BARKOD"))
                Else
                    strListOfBarKodovi.Append("," & dtBarKodovi.Rows(i).Item("ART_BARKOD"))
                End If
            Next
            GetBarKodNiz = strListOfBarKodovi.ToString
        End If

    End Function

    Private Function GetNacinPlacanja(xDT As DataTable) As String

        GetNacinPlacanja = String.Empty

        If xDT IsNot Nothing Then
            For i As Integer = 0 To xDT.Rows.Count - 1
                ' Because the test is on whitespace, a blank first name leaves the result empty,
                ' and the next name then starts the list without a comma.
                If String.IsNullOrWhiteSpace(GetNacinPlacanja) Then
                    GetNacinPlacanja = xDT.Rows(i)("NP_NAZIV")
                Else
                    GetNacinPlacanja = GetNacinPlacanja & "," & xDT.Rows(i)("NP_NAZIV")
                End If
            Next
        End If

    End Function

    Private Function GetMjestoIzdavanja(isFU As Boolean, Konto As Int16) As String

        GetMjestoIzdavanja = String.Empty

        If isFU = True Then
            GetMjestoIzdavanja = GetFirma().GradIme
        Else
            ' Not FU: use the city of the warehouse for Konto if that warehouse is in use,
            ' otherwise fall back to the firm's city.
            Dim skladDoc As New classSklad(Konto)

            If skladDoc.SKH_InUse Then
                GetMjestoIzdavanja = skladDoc.SKH_GradIme
            Else
                GetMjestoIzdavanja = GetFirma().GradIme
            End If

            ' The warehouse object is disposed once its city has been read.
            skladDoc.Dispose()

        End If

    End Function

    'Return a new Font object for a given font characteristics.
    Public Function CreateFont(ByVal fontName As String, ByVal fontSize As Integer, ByVal isBold As Boolean, ByVal isItalic As Boolean, ByVal isStrikeout As Boolean) As Font
        ' The flags are OR-ed together, so any combination works, and all three false gives a
        ' regular font.
        Dim style As FontStyle = FontStyle.Regular
        If isBold Then
            style = style Or FontStyle.Bold
        End If
        If isItalic Then
            style = style Or FontStyle.Italic
        End If
        If isStrikeout Then
            style = style Or FontStyle.Strikeout
        End If
        Return New Font(fontName, fontSize, style)
    End Function
    Private Sub sumZaPlatiti_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles sumZaPlatiti.BeforePrint

        Dim decUplata As Decimal = Convert.ToDecimal(GetCurrentColumnValue("UPLATA"))
        Dim decIznosSa As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult)

        Dim row As DevExpress.XtraReports.UI.XRLabel = DirectCast(sender, DevExpress.XtraReports.UI.XRLabel)
        ' Amount due is the gross summary minus the current row's payment, so 150.00 - 50.00
        ' prints "100.00".
        row.Text = FormatNumber(decIznosSa - decUplata, 2)


    End Sub
    Private ptNapomena As Nullable(Of PointF)
    Private bTrosarina As Boolean

    Private Sub GFNaslovi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GFNaslovi.BeforePrint

        ' Only the first call records the designed values; every later call restores from them.
        If Not ptNapomena.HasValue Then
            ptNapomena = fldNapomena.LocationF
            bTrosarina = lblTrosarina.Visible
        End If

        Dim decUplata As Decimal = Convert.ToDecimal(GetCurrentColumnValue("UPLATA"))
        Dim isTrosarina As Boolean = Convert.ToBoolean(GetCurrentColumnValue("BEZTROSARINE"))

        ' Either no payment or the gross flag hides both the amount paid and the amount due. Otherwise
        ' they are shown.
        If (decUplata = 0) Or (isBruto = True) Then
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

        If isTrosarina = True Then
            lblTrosarina.Visible = False
            sumTrosarina.Visible = False

            lblPrelevman.Visible = False
            sumPrelevman.Visible = False

            ' With excise hidden, the note moves to the left edge at the excise label's height and
            ' takes over the space left by the hidden rows.
            fldNapomena.LocationF = New Point(0, lblTrosarina.LocationF.Y)
        Else
            ' This restores the designed visibility rather than forcing True, so rows hidden in
            ' the designer stay hidden.
            lblTrosarina.Visible = bTrosarina
            sumTrosarina.Visible = bTrosarina

            lblPrelevman.Visible = bTrosarina
            sumPrelevman.Visible = bTrosarina

            fldNapomena.LocationF = ptNapomena.Value
        End If

    End Sub

    Private Sub sumIZNOSBEZ_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles sumIZNOSBEZ.BeforePrint

        Dim decIznosSA As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult)
        Dim decPDV As Decimal = Convert.ToDecimal(sumPDV.Summary.GetResult)

        Dim row As DevExpress.XtraReports.UI.XRLabel = DirectCast(sender, DevExpress.XtraReports.UI.XRLabel)
        ' Net equals gross minus VAT, so 122.00 - 22.00 prints "100.00".
        row.Text = FormatNumber(decIznosSA - decPDV, 2)

    End Sub

    Private Sub sumZaokruzenje_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles sumZaokruzenje.BeforePrint

        Dim decIznosSa As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult)
        Dim decPDV As Decimal = Convert.ToDecimal(sumPDV.Summary.GetResult)

        ' The net total is rounded to two decimals through FormatNumber, and the result is turned
        ' back into a Decimal.
        Dim decIznosBezPDV As Decimal = FormatNumber(decIznosSa - decPDV, 2)
        Dim decIznosBezZaokruzenja As Decimal = Convert.ToDecimal(sumIZNOSBEZStavke.Summary.GetResult)
        Dim row As DevExpress.XtraReports.UI.XRLabel = DirectCast(sender, DevExpress.XtraReports.UI.XRLabel)
        ' Rounding is the rounded net total minus the sum of the item nets, so 100.00 - 99.98
        ' prints "0.02".
        row.Text = FormatNumber(decIznosBezPDV - decIznosBezZaokruzenja, 2)


    End Sub

End Class
