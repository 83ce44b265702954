' Loads a partner-by-account turnover table from the CloudGK service for the entered period,
' units, partners and accounts, and exports the grid to Excel. Load presets the period to January
' 1 of the current year through today. PopulateGrid runs from the load button: it restores those
' defaults for any emptied date, calls the service once with the global credentials and endpoint,
' and binds the first table of the DataSet decoded from the returned bytes. A failed or warned
' load leaves the grid as it was, so export always reflects the last successful load.
Imports System.ServiceModel

''' <summary>
''' Promet partnera po kontima (ili konta po partnerima, Obrnuto) za period u tabeli:
''' CloudGK KontaPartneriIzvjestajByte za izabrane partnere, konta i obracunske jedinice, s izvozom
''' u Excel.
''' </summary>
Public Class GKUpitnaPartnerKonto

    Private Sub GKUpitnaPartnerKonto_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
    End Sub

    Friend Sub PopulateGrid()
        ' Blank dates fall back to the same defaults as on load, so the CDate conversions below
        ' get a value.
        If deOdDatum.Text = "" Then deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        Dim zipovano As Boolean = False
        ' Filled by the service call; a non-empty value stops the load before any decoding.
        Dim greska As String = String.Empty
        Try
            SetHourGlass(True)
            Dim xws As New CloudGK.CloudGKClient
            xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xws.ClientCredentials.UserName.Password = gAutoLoginPassword
            xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
            ' All text filters are trimmed before they are sent, and the second argument is passed
            ' as an empty string.
            Dim bajti As Byte() = xws.KontaPartneriIzvjestajByte(gFirmaGUID, "", txtObrJed.Text.Trim, txtPartneri.Text.Trim, GetFirma.DomVal, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue),
                                                                 chkObrnuto.Checked, chkSamoTekuci.Checked, gLanguage, txtKonta.Text.Trim, zipovano, greska)
            xws.Close()
            ' On a service message the grid keeps its previous source, and the Finally block still
            ' resets the hourglass.
            If Not String.IsNullOrEmpty(greska) Then
                WarningMessage(greska)
                Exit Sub
            End If
            Dim ds As DataSet = GKNaloziReport.ProcitajDS(bajti)
            ' Only the first table is shown; a missing or empty DataSet leaves the grid unchanged.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCPregled.DataSource = ds.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("GKUpitnaPartnerKonto-PopulateGrid", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
    End Sub

    Private Sub btnUcitaj_Click(sender As Object, e As EventArgs) Handles btnUcitaj.Click
        PopulateGrid()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Export_GV_Excel(GVPregled, "PartnerKonto")
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
