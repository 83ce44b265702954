''' <summary>
''' Builds a printable request (verification, service or calibration, chosen by VD) for header
''' ZagID: it fetches the data from the CloudRMServisi4 service with the auto-login credentials,
''' loads the first returned table into RmIzvjestaji1, sets the title and labels by VD, then fills
''' the company and user footer.
''' </summary>
Public Class ROL_ZahjevZaOvjeru
    Sub New(ByVal ZagID As Integer, ByVal VD As Integer)
        InitializeComponent()

        Dim strOUT As String = String.Empty
        Dim FirmaDS As New DataSet("PlateDataSet1")
        Dim Z As New CloudRMServisi4.CloudRMServisi4Client
        Z.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Z.ClientCredentials.UserName.Password = gAutoLoginPassword
        Z.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Try
            FirmaDS = Z.ROL_ZahtjevZaOvjeru(gFirmaGUID, ZagID, VD, strOUT)
            Z.Close()

            ' A non-empty service message becomes the title, and loading the data and labels is
            ' skipped.
            If strOUT <> "" Then
                txtTitle.Text = strOUT
                Exit Sub
            End If

        Catch ex As Exception
            GlobalServiceMessage("ROL_ZahjevZaOvjeru", ex.ToString)
            Exit Sub
        Finally
            ' This also runs on both early exits. A faulted channel is aborted because Close would
            ' throw on it.
            If Z.State = ServiceModel.CommunicationState.Faulted Then Z.Abort() Else Z.Close()
        End Try

        RmIzvjestaji1.Tables.Clear()
        ' The table is copied because a DataTable can belong to only one DataSet.
        RmIzvjestaji1.Tables.Add(FirmaDS.Tables(0).Copy)

        ' A VD outside 0 to 2 keeps the designer's title and labels.
        Select Case VD
            Case 0
                txtTitle.Text = "ZAHTJEV ZA OVJERAVANJE/VERIFIKACIJU"
                lblRezervni.Visible = False
                fldRezervni.Visible = False
            Case 1
                txtTitle.Text = "ZAHTJEV ZA SERVIS"
                lblOvjeravanje.Text = "Serviser:"
                lblRezervni.Visible = True
                fldRezervni.Visible = True
            Case 2
                txtTitle.Text = "ZAHTJEV ZA UMJERAVNJE/KALIBRACIJU"
                lblOvjeravanje.Text = "Mjeritelj:"
                lblRezervni.Visible = False
                fldRezervni.Visible = False
        End Select

        Call FixedResursi()
    End Sub

    Private Sub FixedResursi()
        'Ispis podataka o firmi
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima = True Then
            ' For example, Ana Horvat shows as "Ana H. " followed by the current date and time.
            txtUser.Text = (GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now())
        Else
            txtUser.Text = (GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". ")
        End If
    End Sub
End Class
