' Builds the discount-label report by fetching promotion articles and sending them to the cloud
' service, which returns the printable label table. A numeric argument is used as a policy key and
' a non-numeric one as a policy name. The article table is wrapped in a DataSet and passed to the
' service together with the firm GUID and warehouse. Any returned data replaces the report's own
' tables.
Imports DevExpress.XtraReports.UI
Public Class RMLabelePopustReport

    Public Sub New(ByVal SkladID As Integer, ByVal PolitikaID_or_Naziv As String)

        ' This call is required by the designer.
        InitializeComponent()

        Dim ds As New DataSet("Izvjestaji1")
        Dim dsNabavka As New DataSet("Izvjestaj")

        Dim Client As New LineWin.CloudRMServisi2.CloudRMServisi2Client
        Dim sError As String = String.Empty

        ' The service call below authenticates with the global auto-login credentials.
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword

        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

        Dim dt As New DataTable("AkcijskeLabeleDT")
        Dim dtStart As Date
        Dim dtEnd As Date

        ' For example, "125" is looked up as a policy key, while "Summer" goes to the name-based
        ' query.
        If IsNumeric(PolitikaID_or_Naziv) = True Then

            Dim drPolitike = classPolitike.cachePolitike.Rows.Find(PolitikaID_or_Naziv)

            ' If no cached policy matches, dtStart and dtEnd keep the default Date value.
            If drPolitike IsNot Nothing Then
                dtStart = FormatDateTime(drPolitike("POL_VRIJEDIOD"), DateFormat.ShortDate)
                dtEnd = FormatDateTime(drPolitike("POL_VRIJEDIDO"), DateFormat.ShortDate)
            End If

            dt = classPolitike.DajArtikleZaOdlukuLINQ_PolID(PolitikaID_or_Naziv)

        Else
            dt = classPolitike.DajArtikleZaOdlukuLINQ_Naziv(PolitikaID_or_Naziv, dtStart, dtEnd, SkladID)
        End If

        dsNabavka.Tables.Add(dt)

        ' The period label is cleared here and is set again only when the service returns tables.
        lblPeriod.Text = String.Empty

        Try
            ds = Client.PrintReports_LabeleAkcijske(gFirmaGUID, dsNabavka, SkladID, sError)
            Client.Close()

            If String.IsNullOrEmpty(sError) = False Then
                WarningMessage(sError)
                Exit Sub
            End If

            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                Izvjestaji1.Tables.Clear()
                ' The table is copied because a DataTable can belong to only one DataSet.
                Izvjestaji1.Tables.Add(ds.Tables("AkcijskeLabeleDT").Copy)
                lblPeriod.Text = "od " & dtStart & " do " & dtEnd
            End If
        Catch ex As Exception
            ' Abort rather than Close, because Close on a faulted channel throws again.
            Client.Abort()
            GlobalServiceMessage("RMLabelePopustReport", ex.Message)
            Exit Sub
        End Try

        If ds IsNot Nothing Then ds.Dispose()

    End Sub

End Class
