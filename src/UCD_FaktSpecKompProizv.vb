''' <summary>
''' Fetches the report for RMZID from the cloud service with the global login and firm GUID; on an
''' error message or exception it warns and returns, otherwise it shows the firm name and loads a
''' copy of the first returned table into RmIzvjestaji1.
''' </summary>
Public Class UCD_FaktSpecKompProizv

    Sub New(ByVal RMZID As Integer)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim dsoCloud As CloudRMServisi2.CloudRMServisi2Client
        Dim ds As DataSet = New DataSet("RmIzvjestaji1")
        dsoCloud = New CloudRMServisi2.CloudRMServisi2Client
        Dim ErrMsg As String = ""

        dsoCloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        dsoCloud.ClientCredentials.UserName.Password = gAutoLoginPassword
        dsoCloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

        Try
            ds = dsoCloud.Report_UCD_FakturaSpecKompProizvoda(gFirmaGUID, RMZID, ErrMsg)
            dsoCloud.Close()
            If Not String.IsNullOrEmpty(ErrMsg) Then
                WarningMessage(ErrMsg)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort, not Close, because a faulted channel cannot be closed gracefully.
            dsoCloud.Abort()
            GlobalServiceMessage("UCD_FaktSpecKompProizv", ex.ToString)
            Exit Sub
        End Try

        FixedResursi()

        RmIzvjestaji1.Tables.Clear()
        ' Copy is needed because a DataTable can belong to only one DataSet.
        RmIzvjestaji1.Tables.Add(ds.Tables(0).Copy)

    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme

    End Sub

End Class
