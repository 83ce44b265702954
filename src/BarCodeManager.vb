' Shows a copy of the cached article bar codes in a grid and lets the user import bar codes from a
' CSV file through the CloudRMServisi3 service, delete every bar code of the focused article,
' print a bar code book and export the grid to Excel. Import and refresh both call
' QueueArtikalBarkodovi(2) and then PopulateGrid, which rebinds the grid to a fresh copy of the
' cache. Deleting instead marks the matching rows of the bound copy as deleted, so the grid
' changes without rereading the cache.
Imports System.ServiceModel
Imports DevExpress.XtraReports.UI

''' <summary>
''' Bar kodovi svih artikala (kes bar kodova): import iz CSV datoteke (Barkodovi_ImportDT), brisanje svih
''' bar kodova artikla u fokusu (Brisi_Barkod_SviZaArtikal), knjiga bar kodova i izvoz u Excel.
''' mySkladID je skladiste cjenovnika iz kojeg je otvoren (0 iz artikala).
''' </summary>
Public Class BarCodeManager
    Friend mySkladID As Short = 0

    Private Sub BarCodeManager_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        btnExport.Text = "Excel"
        PopulateGrid()
    End Sub

    Friend Sub PopulateGrid()
        ' Binding a copy means row deletions made in this form never touch the shared cache table
        ' itself.
        Dim dt As DataTable = classArtikal.cacheArtikalBarkodovi.Copy
        ' Clearing the columns before binding lets the grid build its columns from the copied
        ' table.
        gvBarKodovi.Columns.Clear()
        gcBarKodovi.DataSource = dt
        lblBroj.Text = dt.Rows.Count.ToString
    End Sub

    ''' <summary>Salje tabelu bar kodova (ART_SIFRA, ART_BARKOD, ...) servisu; vraca njegovu poruku.</summary>
    Friend Function Importuj(ByVal dt As DataTable) As String
        Dim ds As New DataSet("Barkodovi")
        dt.TableName = "ArtikalBarKodovi"
        ds.Tables.Add(dt)
        Dim ws As New CloudRMServisi3.CloudRMServisi3Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        ' The reply passes through NullToPrazno. btnImport_Click treats an empty result as success
        ' and any other text as a warning.
        Dim sMess As String = ws.Barkodovi_ImportDT(gFirmaGUID, ds)
        ws.Close()
        Return NullToPrazno(sMess)
    End Function

    Private Sub btnOsvjezi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOsvjezi.Click
        classArtikal.QueueArtikalBarkodovi(2)
        PopulateGrid()
    End Sub

    Private Sub btnImport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImport.Click
        Using ofd As New OpenFileDialog
            ofd.Filter = "CSV (*.csv)|*.csv"
            If ofd.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Dim dt As DataTable = Import_CSV_DT(ofd.FileName)
            ' A file that yields no table or no rows sends nothing to the service.
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Exit Sub
            Dim sMess As String
            ' The wait cursor is reset on both the failure path and the success path before any
            ' message is shown.
            SetHourGlass(True)
            Try
                sMess = Importuj(dt)
            Catch ex As Exception
                SetHourGlass(False)
                GlobalServiceMessage("Barkodovi_ImportDT", ex.ToString)
                Exit Sub
            End Try
            SetHourGlass(False)
            ' Any text from the service is shown and the grid is not refreshed. Only an empty
            ' reply reaches the reload below.
            If sMess <> "" Then
                WarningMessage(sMess)
                Exit Sub
            End If
        End Using
        classArtikal.QueueArtikalBarkodovi(2)
        PopulateGrid()
    End Sub

    Private Sub btnBrisiSve_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrisiSve.Click
        Dim dr As DataRow = gvBarKodovi.GetFocusedDataRow()
        If dr Is Nothing Then Exit Sub
        Dim sifra As String = NullToPrazno(dr("ART_SIFRA"))
        ShowYesNo(LR(2362, -1) & " " & sifra, "", LR(21, -1), True)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        ' The delete is sent first, then the matching rows in the bound copy are marked deleted so
        ' they leave the grid.
        classArtikalBarkodovi.BrisiSveBarkodoveArtikla(sifra)
        ' Single quotes are doubled for the filter, so a code such as O'K becomes
        ' ART_SIFRA='O''K'.
        For Each r As DataRow In CType(gcBarKodovi.DataSource, DataTable).Select("ART_SIFRA='" & sifra.Replace("'", "''") & "'")
            r.Delete()
        Next
    End Sub

    Private Sub btnKnjiga_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKnjiga.Click
        Dim tblShop As New DataTable
        tblShop.Columns.Add("SIFRA", GetType(String))
        tblShop.Columns.Add("NAZIV", GetType(String))
        tblShop.Columns.Add("JM", GetType(String))
        tblShop.Columns.Add("BARKOD", GetType(String))
        ' Rows are taken by handle from 0 to RowCount - 1, so the book follows the grid's current
        ' filter and sort. Handles without a data row are skipped.
        For i As Integer = 0 To gvBarKodovi.RowCount - 1
            Dim dr As DataRow = gvBarKodovi.GetDataRow(i)
            If dr Is Nothing Then Continue For
            ' Name and unit are looked up by primary key in the article cache. An article missing
            ' from the cache gets an empty name and unit.
            Dim art As DataRow = classArtikal.cacheArtikli.Rows.Find(dr("ART_SIFRA"))
            tblShop.Rows.Add(dr("ART_SIFRA"), If(art Is Nothing, "", NullToPrazno(art("ART_NAZIV"))), If(art Is Nothing, "", NullToPrazno(art("ART_JM"))), dr("ART_BARKOD"))
        Next
        Dim report As New KnjigaBarkodovaReport(tblShop, True, False)
        Dim pt As New ReportPrintTool(report, False)
        pt.ShowRibbonPreview()
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        ' An empty grid exports nothing.
        If gvBarKodovi.RowCount = 0 Then Exit Sub
        Export_GV_Excel(gvBarKodovi, "BarKodovi")
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
