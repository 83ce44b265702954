' Builds budget form A for a date range by calling Budzet_Report_ObrazacA in the constructor and
' binding the report to the first returned table. GKIzvjestajReport.PostaviKolone lays out the
' columns from that table, so they follow whatever the service returns. A service error text or
' exception text replaces the title, and the report then has no data.
Imports DevExpress.XtraReports.UI

''' <summary>
''' Budzetski obrazac A (ostala stalna sredstva) za period: CloudBudzet Budzet_Report_ObrazacA,
''' kolone kako ih servis vrati. Greska servisa ide u naslov, kao kod ostalih budzetskih obrazaca.
''' </summary>
Public Class BudzetObrazacAReport

    Public Sub New(ByVal Obrazac As String, ByVal OdDatuma As DateTime, ByVal DoDatuma As DateTime)
        MyBase.New()
        InitializeComponent()

        Dim Ds As DataSet = Nothing
        Dim Err As String = String.Empty
        Dim ws As New CloudBudzet.CloudBudzetClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBudzet"))
        Try
            Ds = ws.Budzet_Report_ObrazacA(gFirmaGUID, OdDatuma, DoDatuma, Err)
            ws.Close()
        Catch ex As Exception
            ' An exception is handled like a service error, so its text ends up in the title.
            Err = ex.ToString
        End Try

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtSubTitle.Text = FormatDateTime(OdDatuma, DateFormat.ShortDate) & " - " & FormatDateTime(DoDatuma, DateFormat.ShortDate)
        If Err <> "" Then
            txtTitle.Text = Err
            Exit Sub
        End If
        txtTitle.Text = "Obrazac " & Obrazac
        ' With no tables, the report keeps the title and period but shows no rows.
        If Ds Is Nothing OrElse Ds.Tables.Count = 0 Then Exit Sub
        GKIzvjestajReport.PostaviKolone(PageHeader, Detail, Ds.Tables(0), 650)
        Me.DataSource = Ds.Tables(0)
    End Sub

End Class
