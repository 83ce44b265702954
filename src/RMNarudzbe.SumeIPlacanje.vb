' Fills in the totals and payment footer of a DevExpress report. BeforePrint handlers derive
' printed amounts from the summaries sumIZNOSSA, sumPDV and sumIZNOSBEZStavke and from the current
' row's UPLATA and BEZTROSARINE columns. The GFNaslovi handler sets which labels show and where
' fldNapomena sits, restoring the layout it captured on its first run. Helpers look up a
' payment-method name and a place of issue.
Imports DevExpress.XtraReports.UI

Partial Public Class RMNarudzbe
    Inherits DevExpress.XtraReports.UI.XtraReport

    '--- Get bar kod niz
    Private Function GetBarKodNiz(ByVal Sifra As String) As String

        ' Always returns an empty string; Sifra is not used.
        Return String.Empty

    End Function
    Private Function GetNacinPlacanja(ByVal NP As Short) As String

        ' Rows.Find searches by the cached table's primary key; an unknown code yields an empty
        ' name.
        Dim Red As DataRow = classNaciniPlacanja.cacheNaciniPlacanja.Rows.Find(NP)
        If Not Red Is Nothing Then
            Return Red("NP_NAZIV")
        Else
            Return ""
        End If

    End Function
    Private Function GetMjestoIzdavanja(ByVal Konto As Short) As String
        Dim rez As String = String.Empty

        Dim Sklad As New classSklad(Konto)
        ' A warehouse not in use falls back to the company's city.
        If Sklad.SKH_InUse Then
            rez = Sklad.SKH_GradIme
        Else
            rez = GetFirma.GradIme
        End If
        Sklad.Dispose()

        Return rez

    End Function


    Private Sub sumZaPlatiti_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles sumZaPlatiti.BeforePrint
        Dim Uplata As Decimal = Convert.ToDecimal(GetCurrentColumnValue("UPLATA"))
        Dim Ukupno As Decimal = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult())
        ' Amount still owed, e.g. total 120.50 minus payment 100 prints 20.50.
        CType(sender, XRLabel).Text = FormatNumber(Ukupno - Uplata, 2)

    End Sub

    Private NapomenaLokacija As Nullable(Of PointF)
    Private TrosarinaVidljiva As Boolean

    Private Sub GFNaslovi_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles GFNaslovi.BeforePrint

        ' Captured only once, before any hiding or moving, so later groups can restore the
        ' designer layout.
        If Not NapomenaLokacija.HasValue Then
            NapomenaLokacija = fldNapomena.LocationF
            TrosarinaVidljiva = lblTrosarina.Visible
        End If
        Dim Uplata As Decimal = Convert.ToDecimal(GetCurrentColumnValue("UPLATA"))
        Dim BezTrosarine As Boolean = Convert.ToBoolean(GetCurrentColumnValue("BEZTROSARINE"))


        If Uplata = 0 Then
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

        If BezTrosarine Then
            lblTrosarina.Visible = False
            sumTrosarina.Visible = False
            lblPrelevman.Visible = False
            sumPrelevman.Visible = False

            ' Moves the note up to where the excise label sat, closing the gap left by the hidden
            ' excise and levy rows.
            fldNapomena.LocationF = New Point(0, CInt(lblTrosarina.LocationF.Y))
        Else
            lblTrosarina.Visible = TrosarinaVidljiva
            sumTrosarina.Visible = TrosarinaVidljiva
            lblPrelevman.Visible = TrosarinaVidljiva
            sumPrelevman.Visible = TrosarinaVidljiva
            fldNapomena.LocationF = NapomenaLokacija.Value
        End If

    End Sub

    Private Sub sumIZNOSBEZ_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles sumIZNOSBEZ.BeforePrint
        Dim SaPdv, PDV As Decimal
        SaPdv = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult())
        PDV = Convert.ToDecimal(sumPDV.Summary.GetResult())

        CType(sender, XRLabel).Text = FormatNumber(SaPdv - PDV, 2)

    End Sub

    Private Sub sumZaokruzenje_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles sumZaokruzenje.BeforePrint
        Dim SaPdv, PDV, Razlika, BezTrosarina As Decimal

        SaPdv = Convert.ToDecimal(sumIZNOSSA.Summary.GetResult())
        PDV = Convert.ToDecimal(sumPDV.Summary.GetResult())
        ' Rounded to two decimals, as printed by sumIZNOSBEZ, so net 100.004 becomes 100.00 and an
        ' item sum of 99.99 shows 0.01.
        Razlika = CDec(FormatNumber(SaPdv - PDV, 2))

        BezTrosarina = Convert.ToDecimal(sumIZNOSBEZStavke.Summary.GetResult())

        CType(sender, XRLabel).Text = FormatNumber(Razlika - BezTrosarina, 2)

    End Sub

End Class
