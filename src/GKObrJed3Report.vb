Public Class GKObrJed3Report
    Inherits DevExpress.XtraReports.UI.XtraReport
    Public Sub New(ByVal ReportName As String, ByVal NizKonta As String, ByVal NizObrJed As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Obrnuto As Boolean, ByVal Vrsta As Short, ByVal SvakiPosebno As Boolean, ByVal poDefiniciji As Boolean, ByVal bSamoTekuci As Boolean)
        MyBase.New()

        InitializeComponent()
        ' The hourglass is switched off on every exit path: service error, exception and normal
        ' completion.
        SetHourGlass(True)

        Dim dsGK As DataSet = New DataSet()
        Dim errorMsg As String = String.Empty

        Dim proxy As LineWin.CloudGK.CloudGKClient = New LineWin.CloudGK.CloudGKClient()
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Me.txtTitle.Text = LR(950) & " - " & LR(58)
        Try
            dsGK = proxy.GKKarticeIzvjestajObrJed(gFirmaGUID, ReportName, NizKonta, NizObrJed, OdDat, DoDat, poDefiniciji, bSamoTekuci, errorMsg)
            proxy.Close()

            ' The service reports failure through errorMsg, and a non-blank value shows a warning
            ' and leaves the report unbound.
            If Not String.IsNullOrWhiteSpace(errorMsg) Then
                WarningMessage(errorMsg)
                SetHourGlass(False)
                Return
            End If
        Catch e As Exception
            ' After an exception the channel may be faulted, so Abort is used instead of Close.
            proxy.Abort()
            GlobalServiceMessage("GKObracunskeJediniceReport", e.ToString)
            SetHourGlass(False)
            Return
        End Try

        Me.txtSubTitle.Text = LR(608) & ":" & FormatDateTime(OdDat, DateFormat.ShortDate) & "  " & LR(609) & ":" & FormatDateTime(DoDat, DateFormat.ShortDate)

        lblRBR.Text = LR(481)
        lblNalog.Text = LR(489)
        lblVN.Text = LR(450)
        lblNalog2.Text = LR(369)
        lblDatNalog.Text = LR(261)
        lblDokument.Text = LR(451)
        lblDok.Text = LR(369)
        lblDatDok.Text = LR(261)
        lblDPO.Text = LR(933)

        lblDuguje.Text = LR(453)
        lblPotrazuje.Text = LR(454)
        lblSaldo.Text = LR(485)
        lblOpis.Text = LR(182)

        lblUkupno.Text = LR(557).ToUpper

        ' With SvakiPosebno each group after the first starts on a new page.
        If SvakiPosebno = True Then GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry

        ' Vrsta 1 hides the individual rows and GroupFooter1, so only the other bands print.
        If Vrsta = 1 Then Detail.Visible = False : GroupFooter1.Visible = False

        txtDomVal.Text = modMain.GetFirma.DomVal

        FixedResursi()

        If dsGK Is Nothing = False Then

            Dim sAKTIV As String = String.Empty
            Dim dSALDO As Decimal = 0

            Dim tbl As DataTable = New DataTable("BrzaKartica")
            Dim dv As DataView = New DataView(dsGK.Tables(0))
            ' GRUPA3 comes first so each GRUPA3 value forms one contiguous block, which the
            ' running balance below needs. ID breaks ties within a date.
            dv.Sort = "GRUPA3,GRUPA,GRUPA2,DATDOK, ID"
            tbl = dv.ToTable()

            tbl.Columns.Add("SAL2", GetType(Decimal))
            Dim i As Integer
            For i = 0 To tbl.Rows.Count - 1
                ' RBR numbers rows across the whole table and does not restart per group.
                tbl.Rows(i)("RBR") = i + 1

                ' The balance restarts whenever GRUPA3 changes. For example, SAL 100 and -30 in
                ' group A give SAL2 100 and 70, and a next row with 50 in group B gives 50.
                If tbl.Rows(i)("GRUPA3") <> sAKTIV Then
                    sAKTIV = tbl.Rows(i)("GRUPA3")
                    dSALDO = 0
                End If
                dSALDO = dSALDO + tbl.Rows(i)("SAL")

                tbl.Rows(i)("SAL2") = dSALDO
            Next
            tbl.AcceptChanges()

            ' The sorted copy replaces the original table, so Tables(0) is now the table the
            ' report binds to.
            dsGK.Tables.RemoveAt(0)
            dsGK.Tables.Add(tbl)
            Me.DataSource = dsGK.Tables(0)
            Me.DataMember = "BrzaKartica"
            dsGK.Dispose()
        End If

        SetHourGlass(False)
    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = modMain.GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If modMain.GetFirma.DatumNaDokumentima = True Then
            ' The current date and time are added only when the company enables dates on
            ' documents.
            txtUser.Text = modMain.GetUser.Ime & " " & Strings.Left(modMain.GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = modMain.GetUser.Ime & " " & Strings.Left(modMain.GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
