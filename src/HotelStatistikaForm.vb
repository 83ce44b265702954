' Shows statistics for the current hotel front desk over a chosen date range, and prints the grid
' as it is shown. The service is called only when the show button is pressed. Both dates are cut
' to whole days before they are sent, and a failed call leaves the previous table in the grid.
Imports System.ServiceModel

''' <summary>
''' Statistika hotelskog objekta gHotel_ObjekatID za period, kroz CloudHotel Statistika.
''' Period je na otvaranju tekuci mjesec do danas.
''' </summary>
Public Class HotelStatistikaForm
    Private dsMain As New DataSet

    Private Sub HotelStatistikaForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "Statistika (Front Desk:" & gHotel_ObjekatID & ")"
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)
        ' Opened on the 17th of a month, the range runs from the 1st to the 17th.
        deOdDatum.EditValue = New Date(Now.Year, Now.Month, 1)
        deDoDatum.EditValue = Now.Date
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateGrid()
        Dim xws As New CloudHotel.CloudHotelClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            dsMain = xws.Statistika(gFirmaGUID, gHotel_ObjekatID, CDate(deOdDatum.EditValue).Date, CDate(deDoDatum.EditValue).Date, gLanguage)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("HotelStatistikaForm-PopulateGrid", ex.ToString)
            Exit Sub
        End Try
        ' Only the first returned table is bound; a missing DataSet keeps the old grid.
        If dsMain IsNot Nothing AndAlso dsMain.Tables.Count > 0 Then GControl.DataSource = dsMain.Tables(0)
    End Sub

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        PopulateGrid()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        PrintajGrid(GControl, Me.LookAndFeel)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
End Class
