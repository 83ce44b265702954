''' <summary>
''' Builds the printed comment report for compensating products. The constructor fetches one data
''' set from the remote service using the global auto-login credentials. It then fills the header
''' labels from the current company and user, and loads the first returned table into the report's
''' DS_UCD1 data set. A service error message or exception shows a warning and ends the constructor
''' before any label or data is set. FixedResursi fills the footer text.
''' </summary>
Public Class UCD_KomentarReport

#Region "Constructor"

    Public Sub New(ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal Dok As String, ByVal DatDok As String)

        InitializeComponent()

        Dim lErrorMsg As String = String.Empty

        Dim ds_Report As New DataSet("DS_UCD")

        Dim srvUCD2 As New CloudRMServisi2.CloudRMServisi2Client
        srvUCD2.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        srvUCD2.ClientCredentials.UserName.Password = gAutoLoginPassword
        srvUCD2.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))
        Try
            ds_Report = srvUCD2.UCD_PrintKomentar(gFirmaGUID, ZagID, OtacID, lErrorMsg)
            srvUCD2.Close()

            ' lErrorMsg is checked after the call; any non-blank text stops the constructor and
            ' leaves the report empty.
            If Not String.IsNullOrWhiteSpace(lErrorMsg) Then
                WarningMessage(lErrorMsg)
                Exit Sub
            End If
        Catch ex As System.ServiceModel.CommunicationException
            ' Abort rather than Close, because a faulted WCF channel cannot be closed cleanly.
            srvUCD2.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        Catch ex As Exception
            srvUCD2.Abort()
            GlobalServiceMessage("UCD_KomentarReport", ex.ToString)
            Exit Sub
        End Try

        XrLabel29.Text = String.Empty

        txtTitle.Text = "KOMENTAR ZA KOMPENZIRAJUĆE PROIZVODE"
        txtSubTitle.Text = Dok
        txtNosilacOdobrenja.Text = GetFirma.FirmaIme
        txtDatum.Text = DatDok
        txtMjesto.Text = GetFirma.GradIme
        txtSluzbenik.Text = GetUser.Ime & " " & GetUser.Prezime
        lblUkupno.Text = ""

        FixedResursi()

        ' Clearing first leaves the report with only the one table. Copy is needed because a
        ' DataTable can belong to only one DataSet.
        DS_UCD1.Tables.Clear()
        DS_UCD1.Tables.Add(ds_Report.Tables.Item(0).Copy())
    End Sub

#End Region

    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            ' The surname is cut to its first letter plus a period, and the current date and time
            ' are appended only when the company's DatumNaDokumentima flag is set.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
