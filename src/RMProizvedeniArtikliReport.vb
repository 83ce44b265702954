Imports DevExpress.XtraReports.UI
Public Class RMProizvedeniArtikliReport
    Public Sub New(ByVal Skladista As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal SaDnevnomObradom As Boolean, ByVal VrstaPrikaza As Short, ByVal VrstaJM As Short)

        InitializeComponent()

        Dim set1 As New DataSet("RMIzvjestaji1")

        Dim CloudRMServisi As New LineWin.CloudRMServisi.CloudRMServisiClient
        Dim Greska As String = String.Empty
        CloudRMServisi.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudRMServisi.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The credentials and endpoint must be set before the first call opens the channel. The
        ' address is looked up by service name.
        CloudRMServisi.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try
            set1 = CloudRMServisi.Report_ProizvedeniArtikli(gFirmaGUID, Skladista, odDatuma, doDatuma, SaDnevnomObradom, VrstaJM)
            CloudRMServisi.Close()
        Catch ex As Exception
            ' Abort is used instead of Close because Close on a faulted channel throws again.
            CloudRMServisi.Abort()
            Call GlobalServiceMessage("RMPrometArtikalaReport", ex.ToString)
            Exit Sub
        End Try

        ' The dataset is cleared so the copied table does not clash with an earlier one. Copy
        ' detaches the table from set1, which lets set1 be disposed.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(set1.Tables("RobnoTablica").Copy)
        set1.Dispose()

        FixedResursi()

        txtTitle.Text = LR(1715, -1)
        txtSubTitle2.Text = LR(608, -1) & " " & odDatuma & " " & LR(609, -1) & " " & doDatuma
        lblDok.Text = LR(451, -1)
        lblDatum.Text = LR(261, -1)
        lblNC.Text = LR(1081, -1)
        lblMarza.Text = LR(1035, -1)
        lblVPC.Text = LR(1215, -1)
        lblPorez.Text = LR(823, -1)
        lblMPC.Text = LR(1216, -1)
        lblKol.Text = LR(929, -1)
        lblVrijednost.Text = LR(1308, -1)

        ' With gK equal to 2, this builds "{0:n2}", so quantities and their totals show two
        ' decimals.
        fldKol.DataBindings.Item(0).FormatString = "{0:n" & gK & "}"
        fldKol2.Summary.FormatString = "{0:n" & gK & "}"
        fldKol3.Summary.FormatString = "{0:n" & gK & "}"
        fldKol4.Summary.FormatString = "{0:n" & gK & "}"

        fldNC.DataBindings.Item(0).FormatString = "{0:n" & gNC & "}"
        fldMarza.DataBindings.Item(0).FormatString = "{0:n" & gZ & "}"
        fldPorez.DataBindings.Item(0).FormatString = "{0:n" & gZ & "}"
        fldVPC.DataBindings.Item(0).FormatString = "{0:n" & gZ & "}"

        ' Modes 1 and 2 show only the group rows. Mode 2 also moves GroupHeader1 to level 0.
        If VrstaPrikaza = 1 Then
            Detail.Visible = False
        ElseIf VrstaPrikaza = 2 Then
            Detail.Visible = False
            GroupHeader1.Level = 0
        End If

        If VrstaPrikaza = 1 Or VrstaPrikaza = 2 Then
            lblDatum.Visible = False
            lblNC.Visible = False
            lblMarza.Visible = False
            lblVPC.Visible = False
            lblPorez.Visible = False
            lblMPC.Text = LR(1073, -1)
            lblDok.Text = ""
            lblDok.SizeF = New Drawing.SizeF(543.5, lblDok.SizeF.Height)
        End If


        ' Kind 0, and any value outside 1 to 3, keeps the default quantity label.
        If VrstaJM = 0 Then Exit Sub
        Select Case VrstaJM
            Case 1
                lblKol.Text = LR(778, -1) + " " + LR(783, -1)
            Case 2
                lblKol.Text = LR(824, -1) + " " + LR(783, -1)
            Case 3
                lblKol.Text = LR(1779, -1)
                If GetFirma.JIB = "4200000000001" Then
                    lblKol.Text = "m2"
                End If
        End Select
    End Sub

    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright

        If GetFirma.DatumNaDokumentima = True Then
            ' The user is shown as first name plus surname initial, for example "Ana K.", followed
            ' by the current time when the company setting asks for it.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub
End Class
