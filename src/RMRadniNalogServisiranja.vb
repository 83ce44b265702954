''' <summary>
''' Builds a printed service work order report for one order ID. The constructor fetches the order's
''' rows from a cloud service, then reshapes them according to the warranty and description options.
''' It fills the captions from LR calls and the company data, binds a copy of the table to the
''' report source, and finally calls FixedResursi for the footer fields. A service error message or
''' an exception makes the constructor exit early, leaving the report without data or captions.
''' </summary>
Public Class RMRadniNalogServisiranja

    Sub New(ByVal ID As Integer, Optional ByVal isPoGaranciji As Boolean = False, Optional ByVal isSaOpisom As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        Dim CloudService As New CloudRMServisi2.CloudRMServisi2Client()
        Dim ErrorMessage As String = String.Empty
        CloudService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudService.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The client logs in with the global auto-login credentials, and its endpoint address is
        ' resolved by service name.
        CloudService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

        Dim tblRNServisa As New DataTable("RNServisa")

        Try
            ' The service is closed before ErrorMessage is checked, so a non-empty message still
            ' ends the constructor with a closed channel.
            tblRNServisa = CloudService.Report_RadniNaloziServisa(gFirmaGUID, ID, ErrorMessage)
            CloudService.Close()

            If Not String.IsNullOrEmpty(ErrorMessage) Then
                WarningMessage(ErrorMessage)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort is used instead of Close because a faulted WCF channel cannot be closed
            ' cleanly.
            CloudService.Abort()
            GlobalServiceMessage("RMRadniNalogServisiranja", ex.Message)
            Exit Sub
        End Try


        ' Without the warranty option the group header is hidden and GARANCIJA is blanked in every
        ' row. AcceptChanges then commits these edits, so the table carries no pending changes.
        If Not isPoGaranciji Then
            GroupHeader1.Visible = False

            For i = 0 To tblRNServisa.Rows.Count - 1
                tblRNServisa.Rows(i).Item("GARANCIJA") = ""
            Next

            tblRNServisa.AcceptChanges()
        Else
            GroupHeader1.Visible = True
        End If


        If isSaOpisom Then
            ' Each article name gets its extra description appended on a new line.
            For i = 0 To tblRNServisa.Rows.Count - 1
                tblRNServisa.Rows(i).Item("ART_NAZIV") = tblRNServisa.Rows(i).Item("ART_NAZIV") & vbCrLf & NullToPrazno(tblRNServisa.Rows(i).Item("RMS_DODATNIOPIS"))
            Next

            tblRNServisa.AcceptChanges()
        End If

        txtTitle.Text = LR(1423, -1)
        lblNarucilac.Text = LR(1190, -1)
        lblIzvrsilac.Text = LR(1424, -1)
        lblServiser.Text = LR(1409, -1) + ":"
        lblDatum.Text = LR(261, -1) + ":"
        lblSkladiste.Text = LR(1040, -1) + ":"
        lblIzdatnica.Text = LR(1410, -1) + ":"
        lblDatumIzdatnice.Text = LR(1411, -1) + ":"
        lblFirma.Text = GetFirma().FirmaIme
        lblAdresa.Text = GetFirma().Adresa
        lblGrad.Text = GetFirma().GradIme
        lblTel.Text = GetFirma().Tel
        lblJIB.Text = GetFirma().JIB
        lblNarucilac2.Text = LR(1190, -1)
        lblIzvrsilac2.Text = LR(1424, -1)
        lblNalagodavac.Text = LR(708, -1)

        lblSifra.Text = LR(181, -1)
        lblNaziv.Text = LR(336, -1)
        lblJM.Text = LR(338, -1)
        lblKol.Text = LR(929, -1)
        lblSerBr.Text = LR(1273, -1)
        lblUgr.Text = LR(1414, -1)
        lblOznaka.Text = LR(526, -1)

        lblKreirao.Text = LR(1226, -1)
        ' The creator is taken from the first row, when the service returned any rows.
        If tblRNServisa.Rows.Count > 0 Then
            lblKreirao2.Text = NullToPrazno(tblRNServisa.Rows(0).Item("JUZER"))
        End If

        ' Clearing first leaves this table as the report's only source, and Copy binds a separate
        ' instance.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(tblRNServisa.Copy())

        FixedResursi()
    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma().FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString

        ' The user text is the first name plus the surname's initial, for example "Ime P. ". The
        ' current date and time are appended only when the company flag is set.
        If GetFirma().DatumNaDokumentima Then
            txtUser.Text = GetUser().Ime + " " + Strings.Left(GetUser().Prezime, 1) + ". " + Now()
        Else
            txtUser.Text = GetUser().Ime + " " + Strings.Left(GetUser().Prezime, 1) + ". "
        End If
    End Sub
End Class
