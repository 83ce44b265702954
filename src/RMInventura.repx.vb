Imports DevExpress.XtraReports.UI

Public Class RMInvListaReport
    Sub New(ZagID As Integer, VD As Short, MySort As String, Dok As String, DatDok As Date, Sklad As Short, ByVal DS As DataSet, ByVal isPoGrupama As Boolean, isPopunjeno As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Dim dsTmp As New DataSet("Izvjestaji1")
        Dim bp As New CloudRM.CloudRMClient
        Dim cstError As String = String.Empty

        bp.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bp.ClientCredentials.UserName.Password = gAutoLoginPassword
        bp.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim pstr As String = String.Empty
        Dim secretKey As String = EncryptString(MySort, pstr)
        ' Whatever EncryptString leaves in pstr is placed in front of the encrypted text.
        secretKey = pstr + secretKey

        Try
            ' The service reports its own failures through cstError instead of throwing.
            dsTmp = bp.Report_Inventura(gFirmaGUID, ZagID, secretKey, VD, gK, gNC, 0, DS, isPoGrupama, cstError)
            bp.Close()

            If Not String.IsNullOrEmpty(cstError) Then
                WarningMessage(cstError)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort is used instead of Close because the channel may already be faulted.
            bp.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        If cstError <> "" Then ' nastala je ipak greška u nekoj od pozinitih funkcija
            WarningMessage(cstError)
            Exit Sub
        End If
        RmIzvjestaji1.Tables.Clear()
        ' The table is copied because it still belongs to dsTmp, and a DataTable can sit in only
        ' one DataSet.
        RmIzvjestaji1.Tables.Add(dsTmp.Tables("RobnoTablica").Copy)
        dsTmp.Dispose()

        FixedResursi()
        If Not isPoGrupama Then
            ' Without grouping, the group header band is removed entirely so it does not print.
            Me.Bands.Remove(Me.GroupHeader1)
        End If

        txtTitle.Text = LR(1356).ToUpper
        lblBroj.Text = LR(369) & ":"
        lblDatum.Text = LR(261) & ":"

        txtDok.Text = Dok
        txtDatDok.Text = FormatDateTime(DatDok, DateFormat.ShortDate)

        lblSkladiste.Text = LR(1040) & ":"
        txtSklad.Text = Sklad
        ' If the store code is not in the cache, the store name stays empty.
        Dim SkladRow As DataRow = cacheSklad.Rows.Find(Sklad)
        If SkladRow IsNot Nothing Then txtSkladNaziv.Text = SkladRow("SKL_NAZIV")

        lblRBR.Text = LR(481)
        lblSifra.Text = LR(181)
        lblKatBr.Text = LR(340)
        lblNaziv.Text = LR(336)
        lblJM.Text = LR(1073)
        lblInvCijena.Text = LR(1345)
        lblInvStanje.Text = LR(1344)
        If Not isPopunjeno Then
            lblGarancija.Visible = False
        Else
            lblGarancija.Visible = True
            ' With gK = 2 the format is "{0:n2}", so 1234.5 shows as 1,234.50.
            lblGarancija.DataBindings(0).FormatString = "{0:n" & gK & "}"
        End If
    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
End Class
