' Builds a stock-card report from data fetched through the CloudRM web service. The constructor
' calls the service, zeroes the cost and margin columns when the user's profit right is 0, and
' copies the returned "RobnoTablica" table into the report's dataset. It then sets localized
' captions, number formats and the band layout. FixedResursi fills the company and user texts. If
' the service reports a message or throws, that text becomes the title and all later setup is
' skipped.
Partial Public Class RMKartice
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New(ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal SintetikaAnalitika As Short, ByVal WithDnevna As Boolean, ByVal SortPoSkladistu As Boolean)
        InitializeComponent()

        Dim DS As New DataSet("RMIzvjestaji1")
        Dim bmx As LineWin.CloudRM.CloudRMClient = New LineWin.CloudRM.CloudRMClient

        bmx.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bmx.ClientCredentials.UserName.Password = gAutoLoginPassword
        bmx.Endpoint.Address = New ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRM"))
        Dim messageStr = ""
        Try
            ' messageStr goes in empty, and after the call any non-empty value is treated as a
            ' failure.
            DS = bmx.Report_KarticeRM(gFirmaGUID, NizSifriPlu, NizSkladista, OdDat, DoDat, WithDnevna, gLanguage, messageStr)
            bmx.Close()
        Catch ex As Exception
            ' A faulted WCF channel cannot be closed gracefully, so Abort releases it, and the
            ' exception text takes the place of a service message.
            bmx.Abort()
            messageStr = ex.ToString
        End Try

        ' An error from either source ends the constructor here, leaving the report's designer
        ' data and captions unbound apart from the title.
        If messageStr <> "" Then
            txtTitle.Text = messageStr
            Return
        End If

        'ukoliko profit = 0 - sve iznose u kartici stavi na 0
        If GetUser.UserRights.Item(gFirmaGUID).Profit = 0 Then
            ' Runs before the copy below, so every row of the first table shows zeros for these
            ' six columns; an empty table skips the loop.
            For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
                DS.Tables(0).Rows(i)("RMS_ULAZMARZAV") = 0D
                DS.Tables(0).Rows(i)("RMS_IZLAZMARZAV") = 0D
                DS.Tables(0).Rows(i)("RMS_ULAZNV") = 0D
                DS.Tables(0).Rows(i)("RMS_IZLAZNV") = 0D
                DS.Tables(0).Rows(i)("RMS_NC") = 0D
                DS.Tables(0).Rows(i)("RMS_MARZA") = 0D
            Next
        End If

        ' Clearing first leaves the service table as the only source. Copy gives the report its
        ' own table, which outlives DS being disposed next.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)
        DS.Dispose()

        FixedResursi()

        txtTitle.Text = LR(1604, -1).ToUpper
        txtSubTitle2.Text = LR(608, -1) & " " & OdDat & " " & LR(609, -1) & " " & DoDat
        lblValuta.Text = GetFirma.DomVal
        lblRBR.Text = LR(481, -1)
        lblDokument.Text = LR(451, -1).ToUpper
        lblVDNaziv.Text = LR(410, -1)
        lblDok.Text = LR(444, -1)
        lblDatDok.Text = LR(261, -1)
        lblVN.Text = LR(450, -1)
        lblNalog.Text = LR(483, -1)
        lblPopust.Text = LR(1077, -1).ToUpper
        lblPopustPosto.Text = "%"
        lblPopustIznos.Text = LR(1077, -1)
        lblJedinicno.Text = LR(2305, -1).ToUpper
        lblNC.Text = LR(1081, -1)
        lblMarza.Text = LR(1035, -1)
        lblVPC.Text = LR(1215, -1)
        lblPorez.Text = LR(823, -1)
        lblMPC.Text = LR(1216, -1)
        lblUlaz.Text = LR(209, -1).ToUpper
        lblKol.Text = LR(929, -1)
        lblNV.Text = LR(741, -1)
        lblMV.Text = LR(1035, -1)
        lblVPV.Text = LR(1209, -1)
        lblPorezV.Text = LR(823, -1)
        lblMPV.Text = LR(1210, -1)
        lblIzlaz.Text = LR(56, -1).ToUpper
        lblKol2.Text = LR(929, -1)
        lblNV2.Text = LR(741, -1)
        lblMV2.Text = LR(1035, -1)
        lblVPV2.Text = LR(1209, -1)
        lblPorezV2.Text = LR(823, -1)
        lblMPV2.Text = LR(1210, -1)
        lblUkupno.Text = LR(557, -1)

        ' Decimal places come from global precision settings, e.g. gNC = 2 gives "{0:n2}".
        fldNC.DataBindings(0).FormatString = "{0:n" & gNC & "}"
        fldMarza.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldPorez.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldUlaz.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldIzlaz.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldSumUlaz.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldSumIzlaz.DataBindings(0).FormatString = "{0:n" & gK & "}"

        ' A value of 0 hides the detail rows and both group footers, so only the group headers
        ' print; any other value keeps the full layout.
        If SintetikaAnalitika = 0 Then
            Detail.Visible = False
            GroupFooter2.Visible = False
            GroupFooter1.Visible = False
        End If

        ' Swapping the levels makes band 2 the outer group and band 1 the inner one. Page breaks
        ' then move to GroupFooter1, before each occurrence except the first.
        If SortPoSkladistu Then
            GroupHeader1.Level = 1
            GroupHeader2.Level = 0
            GroupFooter1.Level = 1
            GroupFooter2.Level = 0
            GroupFooter2.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
            GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        Else
            lblFooter2.Visible = False
        End If

    End Sub

    Private Sub FixedResursi()


        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright

        ' The user line shows the first name and the surname's initial plus a period, with the
        ' current date and time appended only when the company setting asks for it.
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub


End Class
