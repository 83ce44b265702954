' Builds the header of a VAT return report for a date range. The constructor calls a cloud service
' for the form data and copies the first returned table into the report's Izvjestaji1 dataset. It
' then fills labels with company details and writes the tax number and both dates one character
' per label. If the service call or close throws, the error is reported and the constructor
' returns, so no label text is set. The Finally block disposes the returned dataset and aborts the
' client whenever the call did not complete cleanly.
Imports LineWin
Partial Public Class GKDPDVObrazacReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents lblDjelatnost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTelefon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Each of the twelve JIB labels holds one character of the company PIB, in order from lblJIB1
    ''' to lblJIB12.
    ''' </summary>
    Friend WithEvents lblJIB1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB12 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Each date label holds one digit: two for the day, two for the month and four for the year,
    ''' for both the start (Od) and end (Do) dates.
    ''' </summary>
    Friend WithEvents lblGodinaDo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaDo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaOd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecDo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecDo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDanDo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecOd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjesecOd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDanOd2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDanDo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDanOd1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaDo4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGodinaDo3 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Receives a copy of the service's first table; its tables are cleared first, so only that one
    ''' table remains after a successful call.
    ''' </summary>
    Friend WithEvents Izvjestaji1 As LineWin.Izvjestaji
    Friend WithEvents XrLabel109 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel110 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel111 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel112 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel105 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel106 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel107 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel108 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' OdDat and DoDat are both sent to the service as the period and printed digit by digit in the
    ''' header.
    ''' </summary>
    Public Sub New(ByVal OdDat As DateTime, ByVal DoDat As DateTime)
        InitializeComponent()

        Dim ds As DataSet = New System.Data.DataSet("Izvjestaji1")
        Dim blnSvakoStane As Boolean = False
        Dim client As New CloudGK.CloudGKClient

        ' The service login uses the global auto-login credentials, and the endpoint is resolved
        ' by the "CloudGK" service name.
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim CloudException = String.Empty
        Try
            ds = client.DPDVObrazac(gFirmaGUID, OdDat, DoDat)

            client.Close()
            ' This is set only after both the call and Close succeed, so the Finally block aborts
            ' the channel on any earlier exception.
            blnSvakoStane = True

            If Not String.IsNullOrEmpty(CloudException) Then
                MsgBox(CloudException)

            Else
                Izvjestaji1.Tables.Clear()
                ' The table is copied because a DataTable already held by the service's DataSet
                ' cannot be added to another DataSet, and ds is disposed in Finally.
                Izvjestaji1.Tables.Add(ds.Tables(0).Copy())


            End If
        Catch ex As Exception
            ' The full exception text goes to the global message routine; Exit Sub still runs the
            ' Finally block, leaving every label empty.
            GlobalServiceMessage("classGKServisi- D PDVObrazac", ex.ToString)
            Exit Sub
        Finally
            ds.Dispose()
            If blnSvakoStane = False Then
                client.Abort()
            End If
        End Try


        ' GetFirma is read again for each property rather than cached.
        lblNaziv.Text = modMain.GetFirma.FirmaIme
        lblAdresa.Text = modMain.GetFirma.Adresa
        lblTelefon.Text = modMain.GetFirma.Tel
        lblDjelatnost.Text = modMain.GetFirma.Statistika

        Dim PIBPoreskogObveznika As String = modMain.GetFirma.PIB
        ' Only a PIB of exactly 12 characters is spread across the labels; any other length leaves
        ' all twelve unchanged.
        If PIBPoreskogObveznika.Length = 12 Then
            lblJIB1.Text = PIBPoreskogObveznika.Substring(0, 1)
            lblJIB2.Text = PIBPoreskogObveznika.Substring(1, 1)
            lblJIB3.Text = PIBPoreskogObveznika.Substring(2, 1)
            lblJIB4.Text = PIBPoreskogObveznika.Substring(3, 1)
            lblJIB5.Text = PIBPoreskogObveznika.Substring(4, 1)
            lblJIB6.Text = PIBPoreskogObveznika.Substring(5, 1)
            lblJIB7.Text = PIBPoreskogObveznika.Substring(6, 1)
            lblJIB8.Text = PIBPoreskogObveznika.Substring(7, 1)
            lblJIB9.Text = PIBPoreskogObveznika.Substring(8, 1)
            lblJIB10.Text = PIBPoreskogObveznika.Substring(9, 1)
            lblJIB11.Text = PIBPoreskogObveznika.Substring(10, 1)
            lblJIB12.Text = PIBPoreskogObveznika.Substring(11, 1)
        End If

        ' Day returns an Integer that is implicitly turned into a string, so day 5 becomes "5" and
        ' then "05", giving labels "0" and "5".
        Dim pomString As String = DateAndTime.Day(OdDat)
        If pomString.Length = 1 Then
            pomString = "0" & pomString
        End If
        Dim pomString1 As String = Month(OdDat)
        If pomString1.Length = 1 Then
            pomString1 = "0" & pomString1
        End If
        ' Year normally yields four digits, so 2024 stays "2024"; a two-digit result such as 45
        ' would become "2045" before being split over four labels.
        Dim pomString2 As String = Year(OdDat)
        If pomString2.Length = 2 Then
            pomString2 = "20" & pomString2
        End If

        lblDanOd1.Text = pomString.Substring(0, 1)
        lblDanOd2.Text = pomString.Substring(1, 1)

        lblMjesecOd1.Text = pomString1.Substring(0, 1)
        lblMjesecOd2.Text = pomString1.Substring(1, 1)

        lblGodinaOd1.Text = pomString2.Substring(0, 1)
        lblGodinaOd2.Text = pomString2.Substring(1, 1)
        lblGodinaOd3.Text = pomString2.Substring(2, 1)
        lblGodinaOd4.Text = pomString2.Substring(3, 1)

        ' The same padding is repeated for the end date, reusing the three strings set for the
        ' start date.
        pomString = DateAndTime.Day(DoDat)
        If pomString.Length = 1 Then
            pomString = "0" & pomString
        End If
        pomString1 = Month(DoDat)
        If pomString1.Length = 1 Then
            pomString1 = "0" & pomString1
        End If
        pomString2 = Year(DoDat)
        If pomString2.Length = 2 Then
            pomString2 = "20" & pomString2
        End If

        lblDanDo1.Text = pomString.Substring(0, 1)
        lblDanDo2.Text = pomString.Substring(1, 1)

        lblMjesecDo1.Text = pomString1.Substring(0, 1)
        lblMjesecDo2.Text = pomString1.Substring(1, 1)

        ' For an end date in 2025 these labels show "2", "0", "2" and "5".
        lblGodinaDo1.Text = pomString2.Substring(0, 1)
        lblGodinaDo2.Text = pomString2.Substring(1, 1)
        lblGodinaDo3.Text = pomString2.Substring(2, 1)
        lblGodinaDo4.Text = pomString2.Substring(3, 1)

    End Sub

End Class
