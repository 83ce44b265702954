' Fills the report's fixed header labels: company details from GetFirma, section texts from LR,
' and the JIB, month, year and last day of the month split into one label per digit. A BeforePrint
' handler on lblPIOR adds each pair of amount labels into a total and then into a grand total, or
' shows zeros when lblPIO is blank.
Partial Class UgovorSpecifikacijaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub FiksniResursi(ByVal iMjesec As Short, ByVal iGodina As Short)
        lblFirma.Text = GetFirma.FirmaIme
        lblAdresa.Text = GetFirma.Adresa
        lblOpcina.Text = GetFirma.GradIme
        lblVrstaDjelatnosti.Text = GetFirma.Statistika
        lblDIO1.Text = LR(2514, -1)
        lblDIO2.Text = LR(2517, -1)
        lblDIO3.Text = LR(2519, -1)
        lblDIO4.Text = LR(2521, -1)
        lblDIO5.Text = LR(2524, -1)
        lblPodNaslov.Text = LR(2513, -1)
        lblIzjavaDole.Text = LR(2525, -1)
        Dim s As String = GetFirma.JIB

        ' Only a 13-character JIB is split; any other length leaves the thirteen digit labels
        ' unchanged.
        If s.Length = 13 Then
            lblJIB1.Text = s.Substring(0, 1)
            lblJIB2.Text = s.Substring(1, 1)
            lblJIB3.Text = s.Substring(2, 1)
            lblJIB4.Text = s.Substring(3, 1)
            lblJIB5.Text = s.Substring(4, 1)
            lblJIB6.Text = s.Substring(5, 1)
            lblJIB7.Text = s.Substring(6, 1)
            lblJIB8.Text = s.Substring(7, 1)
            lblJIB9.Text = s.Substring(8, 1)
            lblJIB10.Text = s.Substring(9, 1)
            lblJIB11.Text = s.Substring(10, 1)
            lblJIB12.Text = s.Substring(11, 1)
            lblJIB13.Text = s.Substring(12, 1)
        End If

        s = iMjesec

        ' Padding guarantees two characters, e.g. month 3 becomes "03", so both Substring calls
        ' succeed; the same digits fill the from and to labels.
        If s.Length = 1 Then s = "0" & s

        lblMjesecDo1.Text = s.Substring(0, 1)
        lblMjesecOd1.Text = s.Substring(0, 1)
        lblMjesecDo2.Text = s.Substring(1, 1)
        lblMjesecOd2.Text = s.Substring(1, 1)

        s = iGodina

        ' A two-digit year gets "20" in front, e.g. 24 becomes "2024"; a one- or three-digit year
        ' stays short and Substring(3, 1) throws.
        If s.Length = 2 Then s = "20" & s

        lblGodinaOd1.Text = s.Substring(0, 1)
        lblGodinaOd2.Text = s.Substring(1, 1)
        lblGodinaOd3.Text = s.Substring(2, 1)
        lblGodinaOd4.Text = s.Substring(3, 1)
        lblGodinaDo1.Text = s.Substring(0, 1)
        lblGodinaDo2.Text = s.Substring(1, 1)
        lblGodinaDo3.Text = s.Substring(2, 1)
        lblGodinaDo4.Text = s.Substring(3, 1)

        ' The to-day is the month's last day, e.g. February 2024 gives "29"; iGodina is used as
        ' passed, so 24 means year 24, and a month outside 1 to 12 throws.
        s = DateTime.DaysInMonth(iGodina, iMjesec).ToString

        If s.Length = 1 Then s = "0" & s

        lblDanDo1.Text = s.Substring(0, 1)
        lblDanDo2.Text = s.Substring(1, 1)
    End Sub

    Private Sub lblPIOR_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblPIOR.BeforePrint
        ' Only lblPIO is tested; every other label must then hold text CDec can parse. The grand
        ' total parses the already formatted totals, e.g. ZDR 10.50 plus 2.25 gives 12.75.
        If Not String.IsNullOrWhiteSpace(lblPIO.Text) Then
            lblZDRTotal.Text = FormatNumber(CDec(lblZDR.Text) + CDec(lblZDR2.Text), 2)
            lblPIOTotal.Text = FormatNumber(CDec(lblPIO.Text) + CDec(lblPIO2.Text), 2)
            lblPOREZTotal.Text = FormatNumber(CDec(lblPOREZ.Text) + CDec(lblPOREZ2.Text), 2)
            lblUkupnoDoprinosi.Text = FormatNumber(CDec(lblZDRTotal.Text) + CDec(lblPIOTotal.Text) + CDec(lblPOREZTotal.Text), 2)
        Else
            lblZDRTotal.Text = FormatNumber(0, 2)
            lblPIOTotal.Text = FormatNumber(0, 2)
            lblPOREZTotal.Text = FormatNumber(0, 2)
            lblUkupnoDoprinosi.Text = FormatNumber(0, 2)

        End If

    End Sub

End Class
