Public Class RMPolitikeReport

    Public Sub New(ByVal OdDat As Date, ByVal DoDat As Date, ByVal Naziv As String)

        ' This call is required by the Report Designer.
        InitializeComponent()

        Dim dsResult As New DataSet("RmIzvjestaji1")
        Dim myService As New CloudSifrarnici2.CloudSifrarnici2Client
        Dim strError As String = ""

        myService.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword

        myService.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))
        Try
            ' A non-empty error text only raises a warning; the report is still built from
            ' whatever data set came back.
            dsResult = myService.Politike_Print(gFirmaGUID, OdDat, DoDat, Naziv, strError)
            If Not String.IsNullOrEmpty(strError) Then
                WarningMessage(strError)
            End If
            myService.Close()
        Catch ex As Exception
            ' Abort is used because a faulted channel cannot be closed, and Exit Sub leaves the
            ' report without data.
            myService.Abort()
            GlobalServiceMessage("RMPolitikeReport", ex.ToString)
            Exit Sub
        End Try

        'populate DataSet from webService
        RmIzvjestaji1.Tables.Clear()
        ' A DataTable can belong to only one DataSet, so adding the service's table directly would
        ' throw; the copy avoids this.
        Dim dtPolitike As DataTable = dsResult.Tables(0).Copy
        dtPolitike.TableName = "PolitikeDT"
        RmIzvjestaji1.Tables.Add(dtPolitike)

        txtTitle.Text = Naziv
        txtSubTitle.Text = LR(608) & FormatDateTime(OdDat, DateFormat.ShortDate) & " " & LR(609) & " " & FormatDateTime(DoDat, DateFormat.ShortDate)
        lblSifra.Text = LR(181)
        lblNaziv.Text = LR(336)
        lblJM.Text = LR(1073)
        lblKol.Text = LR(929)
        lblPopustV.Text = LR(1077) & " " & GetFirma.DomVal
        lblPopustOpis.Text = LR(1289)
        lblPopustRacunica.Text = LR(1077) & " %"

        FixedResursi()

    End Sub
    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            ' The footer shows the first name and the surname's initial followed by a period, plus
            ' the current date and time only when the firm setting is on.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
