Public Class VozilaHistorijaReport
    ''' <summary>
    ''' Builds the report for one vehicle: it fetches the data from the cloud service, loads the
    ''' first returned table and sets the column labels; on any failure the title shows the error
    ''' and the labels stay unset.
    ''' </summary>
    Public Sub New(ByVal subTitle As String, ByVal AutoID As Integer)
        'This call is required by the designer.
        InitializeComponent()

        txtTitle.Text = LR(1733, -1)
        txtSubTitle.Text = subTitle
        Dim ds As New DataSet

        Dim _Cloud As New CloudServisiVozila.CloudServisiVozilaClient
        _Cloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _Cloud.ClientCredentials.UserName.Password = gAutoLoginPassword
        _Cloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Dim errStr As String = ""

        Try
            ds = _Cloud.Report_HistorijaVozila(gFirmaGUID, AutoID, gLanguage, errStr)
            ' The channel is closed right after a successful call; the catch uses Abort instead
            ' because a faulted channel cannot be closed normally.
            _Cloud.Close()

            ' The service reports failures through errStr, not by throwing, so a non-empty message
            ' ends setup here.
            If errStr <> "" Then
                txtTitle.Text = errStr
                Exit Sub
            End If
        Catch ex As Exception
            _Cloud.Abort()
            txtTitle.Text = ex.ToString
            Exit Sub
        End Try

        RmIzvjestaji1.Tables.Clear()
        ' Copy is needed because a table already owned by ds cannot be added to another DataSet,
        ' and ds is disposed next.
        RmIzvjestaji1.Tables.Add(ds.Tables(0).Copy)
        ds.Dispose()

        lblBroj.Text = LR(455, -1)
        lblDatum.Text = LR(443, -1)
        lblVrsta.Text = LR(350, -1)
        lblSifra.Text = LR(181, -1)
        lblNaziv.Text = LR(336, -1)
        lblKol.Text = LR(929, -1)
        lblCijena.Text = LR(922, -1)
        lblIznos.Text = LR(709, -1)
        lblNapomena.Text = LR(290, -1)
        lblKM.Text = "km"

        FiksniResursi()
    End Sub
    Private Sub FiksniResursi()

        txtMojaFirma.Text = GetFirma.FirmaIme

        txtCopyRight.Text = My.Application.Info.Copyright.ToString

        If GetFirma.DatumNaDokumentima = True Then
            ' Shows the first name and the surname's initial, for example "Ana K. ", with the
            ' current date and time added only when the company setting asks for it.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        End If

    End Sub

End Class
