' Form that queries the best-selling items for a period and a set of warehouses. On load it
' defaults the period to the current month and selects every warehouse of type myVS. Load
' validates the dates and calls the service with the selected warehouse IDs and the sort kind
' chosen in cboVrsta. Print builds RMTopArtikliReport from the same control values, and export
' sends the grid to Excel.
Imports System.ServiceModel
Imports DevExpress.XtraReports.UI

''' <summary>
''' Najprodavaniji artikli za period i izabrana skladista (Report_TopArtikli), poredani po kolicini,
''' marzi ili procentu marze; print kroz RMTopArtikliReport, izvoz u Excel.
''' </summary>
Public Class RMUpitnaTopArtikli
    Friend myPosiljalac As Integer
    ''' <summary>
    ''' Read at load and on every query, but never assigned here, so it must be set before the form
    ''' loads.
    ''' </summary>
    Friend myVS As VrsteSkladista

    Private Sub RMUpitnaTopArtikli_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Resursi()
        ' Opened on 17 March, this gives 1 March to 17 March.
        dtOdDat.DateTime = New Date(Now.Year, Now.Month, 1)
        dtDoDat.DateTime = Now.Date
        gcSkladista.DataSource = classSklad.PopulateGridSklad(True, myVS)
        ' All warehouses start selected, so the first query covers every listed one.
        gvSkladista.SelectAll()
        SetHourGlass(False)
    End Sub

    Private Sub Resursi()
        Text = LR(3190, -1)
        lblOdDat.Text = LR(608)
        lblDoDat.Text = LR(609)
        cboVrsta.Properties.Items.Clear()
        cboVrsta.Properties.Items.Add(LR(929, -1))
        cboVrsta.Properties.Items.Add(LR(1035, -1))
        cboVrsta.Properties.Items.Add(LR(1308, -1))
        ' The index of the selected item (0 to 2) is sent as the sort kind to both the service and
        ' the report, so the item order must match what they expect.
        cboVrsta.SelectedIndex = 0
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(15, 0)
        btnExport.Text = "Excel"
    End Sub

    ''' <summary>
    ''' Joins the SKL_ID of the selected rows with commas. Negative handles are group rows and are
    ''' skipped. Rows 3 and 7 give "3,7", and no selection gives "".
    ''' </summary>
    Private Function NizSkladista() As String
        Dim niz As New List(Of String)
        For Each rh As Integer In gvSkladista.GetSelectedRows()
            If rh >= 0 Then niz.Add(NullToPrazno(gvSkladista.GetDataRow(rh)("SKL_ID")))
        Next
        Return String.Join(",", niz)
    End Function

    ''' <summary>Ucitava top artikle za period, vrstu poretka (cboVrsta) i oznacena skladista.</summary>
    Friend Sub PopulateGrid()
        Dim errMsg As String = ""
        Dim ds As DataSet = Nothing
        SetHourGlass(True)
        Try
            Dim ws As New CloudRM5.CloudRM5Client
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM5"))
            ' The dates are cut to midnight, so the query is by whole days. errMsg comes back
            ' filled when the service reports a problem.
            ds = ws.Report_TopArtikli(gFirmaGUID, NizSkladista(), dtOdDat.DateTime.Date, dtDoDat.DateTime.Date, CShort(cboVrsta.SelectedIndex), CShort(myVS), errMsg)
            ws.Close()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("RMUpitnaTopArtikli", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        If Not String.IsNullOrWhiteSpace(errMsg) Then
            WarningMessage(errMsg)
            Exit Sub
        End If
        ' An empty result leaves the grid showing the previous data.
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Exit Sub
        ' Korisnik bez prava na profit ne vidi marzu, kao u RMTopArtikliReport.
        If ds.Tables(0).Columns.Contains("MARZA") AndAlso GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            For Each dr As DataRow In ds.Tables(0).Rows
                dr("MARZA") = 0D
            Next
            ds.AcceptChanges()
        End If
        ' Clearing the columns lets the grid rebuild them from the new table's schema.
        gvArtikli.Columns.Clear()
        gcArtikli.DataSource = ds.Tables(0)
    End Sub

    Private Sub btnUcitaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUcitaj.Click
        If dtOdDat.DateTime > dtDoDat.DateTime Then
            WarningMessage(LR(608) & " > " & LR(609))
            Exit Sub
        End If
        PopulateGrid()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintaj.Click
        ' The report reads the controls as they are now, not the last loaded grid. Changing the
        ' dates or warehouses without reloading prints different data than the grid shows.
        Dim report As XtraReport = New RMTopArtikliReport(dtOdDat.DateTime.Date, dtDoDat.DateTime.Date, CShort(cboVrsta.SelectedIndex), CShort(myVS), NizSkladista())
        Dim pt As New ReportPrintTool(report, False)
        pt.ShowRibbonPreview()
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        ' An empty grid exports nothing.
        If gvArtikli.RowCount = 0 Then Exit Sub
        Export_GV_Excel(gvArtikli, "TopArtikli")
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
