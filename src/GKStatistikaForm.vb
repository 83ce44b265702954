' Loads general-ledger statistics from the CloudGK web service for a date range and a type, shows
' them in a grid and can export them to Excel. Load sets the defaults: from 1 January of the
' current year to today, with type 0. The load button calls PopulateGrid, which sets the service
' credentials and address, fetches a DataSet and binds its first table. Any exception is reported
' through GlobalServiceMessage, and the hourglass is reset in Finally.
Imports System.ServiceModel

''' <summary>
''' Statistika glavne knjige za period i vrstu (CloudGK GlavnaKnjiga_Statistika) u tabeli, s
''' izvozom u Excel.
''' </summary>
Public Class GKStatistikaForm

    Private Sub GKStatistikaForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        seTip.EditValue = 0
    End Sub

    Friend Sub PopulateGrid()
        ' The CDate calls below need both dates, so an emptied date is refilled with its default
        ' before the call.
        If deOdDatum.Text = "" Then deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        Try
            SetHourGlass(True)
            Dim xws As New CloudGK.CloudGKClient
            xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xws.ClientCredentials.UserName.Password = gAutoLoginPassword
            xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
            Dim ds As DataSet = xws.GlavnaKnjiga_Statistika(gFirmaGUID, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), CShort(NullToNula(seTip.EditValue)))
            xws.Close()
            ' If no table comes back, the grid keeps the data it already had.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCStatistika.DataSource = ds.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("GKStatistikaForm-PopulateGrid", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
    End Sub

    Private Sub btnUcitaj_Click(sender As Object, e As EventArgs) Handles btnUcitaj.Click
        PopulateGrid()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Export_GV_Excel(GVStatistika, "GKStatistika")
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
