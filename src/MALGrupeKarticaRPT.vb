''' <summary>
''' Builds a card-group report: the constructor fetches the group's rows from the CloudKlubPotrosaca
''' service with the global auto-login credentials and firm GUID, sets localized title and column
''' labels, fills the footer, then replaces the Izvjestaji1 tables with a copy of the first returned
''' table.
''' </summary>
Public Class MALGrupeKarticaRPT

    Public Sub New(nazivGrupe As String, grupaID As Integer)
        InitializeComponent()

        Dim client As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        With client
            .ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            .ClientCredentials.UserName.Password = gAutoLoginPassword
            .Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        End With
        Dim rs As New DataSet("Izvjestaji1")

        Try
            ' If the call fails, the client is aborted and rs keeps its empty DataSet, so the
            ' report gets no table.
            rs = client.DajGrupuKarticaReport(gFirmaGUID, grupaID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            MsgBox(ex.Message)
        End Try

        txtTitle.Text = LR(3319, -1)
        txtSubTitle.Text = nazivGrupe

        'LABELE
        XrLabel6.Text = LR(1125, -1)
        XrLabel7.Text = LR(114, -1)
        XrLabel8.Text = LR(3324, -1)
        XrLabel9.Text = LR(3325, -1)
        XrLabel10.Text = LR(3326, -1)

        FixedResursi()

        Izvjestaji1.Tables.Clear()
        If rs IsNot Nothing AndAlso rs.Tables.Count > 0 Then
            ' A DataTable can belong to only one DataSet, and rs is disposed next, so a copy is
            ' added.
            Izvjestaji1.Tables.Add(rs.Tables(0).Copy)
        End If
        If rs IsNot Nothing Then rs.Dispose()
    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima = True Then
            ' The current date and time is appended only when the firm enables dates on documents.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
