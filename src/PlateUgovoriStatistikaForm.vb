' Shows the contract statistics from the SolreRel service in a grid, loading them on open and
' again on each Ucitaj click, and exports the grid to Excel. PopulateGrid sets up a client with
' the auto-login credentials and the endpoint from Get_BL_Service_URI, then fetches the data as
' bytes. GKNaloziReport.ProcitajDS turns those bytes into a DataSet, and the first table is bound
' to the grid. Failures go to GlobalServiceMessage, and the hourglass is cleared in Finally either
' way.
Imports System.ServiceModel

''' <summary>
''' Statistika ugovora o djelu (SolreRel Statistika_UgovoriOD) u tabeli, s izvozom u Excel.
''' </summary>
Public Class PlateUgovoriStatistikaForm

    Private Sub PlateUgovoriStatistikaForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        PopulateGrid()
    End Sub

    Friend Sub PopulateGrid()
        Dim poruka As String = String.Empty
        Try
            SetHourGlass(True)
            Dim clPlateClnt = New SolreRel.SolreRelClient
            clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
            clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
            ' poruka starts empty, so a warning appears only if the call leaves text in it.
            Dim bajti As Byte() = clPlateClnt.Statistika_UgovoriOD(gFirmaGUID, poruka)
            clPlateClnt.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
            Dim ds As DataSet = GKNaloziReport.ProcitajDS(bajti)
            ' A null DataSet or one with no tables leaves the grid showing the data it already
            ' had.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCStatistika.DataSource = ds.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("PlateUgovoriStatistikaForm-PopulateGrid", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
    End Sub

    Private Sub btnUcitaj_Click(sender As Object, e As EventArgs) Handles btnUcitaj.Click
        PopulateGrid()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Export_GV_Excel(GVStatistika, "StatistikaUgovori")
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
