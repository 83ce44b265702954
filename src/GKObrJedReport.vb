Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Public Class GKObrJedReport
    Public Sub New(ByVal ReportName As String,
      ByVal NizKonta As String,
      ByVal NizObrJed As String,
      ByVal OdDat As Date,
      ByVal DoDat As Date,
      ByVal Obrnuto As Boolean,
      ByVal Vrsta As Short,
      ByVal SvakiPosebno As Boolean,
      ByVal poDefiniciji As Boolean,
      ByVal bSamoTekuci As Boolean
      )

        InitializeComponent()
        Call modPomocneFunkcije.SetHourGlass(True)

        Dim ds As New DataSet
        Dim strError As String = String.Empty
        Dim service As New CloudGK.CloudGKClient

        service.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        service.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        service.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudGK"))

        ' Any report name outside these five values leaves the title text as it was set by
        ' InitializeComponent.
        Select Case ReportName
            Case "ObrJed", "ObrJedUpravitelj"
                Me.txtTitle.Text = LR(950) + " - " + LR(58)
            Case "Kupci"
                Me.txtTitle.Text = LR(950) + " - " + LR(152)
            Case "Dobavljaci"
                Me.txtTitle.Text = LR(950) + " - " + LR(153)
            Case "Ostali"
                Me.txtTitle.Text = LR(950) + " - " + LR(154)
        End Select

        Try
            ds = service.GKKarticeIzvjestajObrJed(
          gFirmaGUID _
          , ReportName _
          , NizKonta _
          , NizObrJed _
          , OdDat _
          , DoDat _
          , poDefiniciji _
          , bSamoTekuci _
          , strError)

            service.Close()

            ' An error returned through strError ends the constructor before any data source is
            ' bound, so the report has no rows.
            If Not String.IsNullOrWhiteSpace(strError) Then
                Call modPomocneFunkcije.SetHourGlass(False)
                modPomocneFunkcije.WarningMessage(strError)
                Exit Sub
            End If


        Catch ex As Exception
            ' Abort is used instead of Close because the channel may be faulted after an
            ' exception.
            service.Abort()
            Call modPomocneFunkcije.SetHourGlass(False)
            GlobalServiceMessage("GKObracunskeJediniceReport", ex.ToString)
            Exit Sub
        End Try

        Me.txtSubTitle.Text = LR(608) + ":" + FormatDateTime(OdDat, DateFormat.ShortDate) + "  " + LR(609) + ":" + FormatDateTime(DoDat, DateFormat.ShortDate)

        Me.lblRBR.Text = LR(481)
        Me.lblNalog.Text = LR(489)
        Me.lblVN.Text = LR(450)
        Me.lblNalog2.Text = LR(369)
        Me.lblDatNalog.Text = LR(261)
        Me.lblDokument.Text = LR(451)
        Me.lblDok.Text = LR(369)
        Me.lblDatDok.Text = LR(261)
        Me.lblDPO.Text = LR(933)
        Me.lblDuguje.Text = LR(453)
        Me.lblPotrazuje.Text = LR(454)
        Me.lblSaldo.Text = LR(485)
        Me.lblOpis.Text = LR(182)
        Me.lblUkupno.Text = LR(557).ToUpper

        ' When SvakiPosebno is set, each group footer after the first starts on a new page.
        If SvakiPosebno = True Then GroupFooter1.PageBreak = PageBreak.BeforeBandExceptFirstEntry

        ' With Vrsta 1, only the bands other than the detail rows and the group footer are
        ' printed.
        If Vrsta = 1 Then
            Detail.Visible = False
            GroupFooter1.Visible = False
        End If

        Me.txtDomVal.Text = GetFirma.DomVal

        FixedResursi()
        If ds IsNot Nothing Then
            Dim pGrupa As String = String.Empty
            Dim Saldo2 As Decimal = 0

            Dim tbl As New DataTable("BrzaKartica")
            ' The sort keeps rows of the same GRUPA together, which the running balance loop below
            ' depends on.
            tbl = New DataView(ds.Tables(0)) With {
                .Sort = "GRUPA,GRUPA2,DATDOK, ID"
            }.ToTable

            Dim RBR As Integer
            tbl.Columns.Add("SAL2", GetType(Decimal))

            ' RBR numbers rows 1..n across all groups without restarting. SAL2 restarts per group:
            ' SAL values 100 and -30 in group A, then 50 in group B, give SAL2 values of 100, 70
            ' and 50.
            For RBR = 0 To tbl.Rows.Count - 1
                tbl.Rows(RBR)("RBR") = RBR + 1

                If tbl.Rows(RBR)("GRUPA") <> pGrupa Then
                    pGrupa = tbl.Rows(RBR)("GRUPA")
                    Saldo2 = 0
                End If
                Saldo2 += tbl.Rows(RBR)("SAL")
                tbl.Rows(RBR)("SAL2") = Saldo2
            Next

            tbl.AcceptChanges()

            ' The sorted copy replaces the fetched table, so ds.Tables(0) is now the numbered
            ' table.
            ds.Tables.RemoveAt(0)
            ds.Tables.Add(tbl)

            Me.DataSource = ds.Tables(0)
            Me.DataMember = "BrzaKartica"
            ds.Dispose()
        End If
        Call modPomocneFunkcije.SetHourGlass(False)

    End Sub

    Private Sub FixedResursi()
        Me.txtMojaFirma.Text = GetFirma.FirmaIme
        Me.txtCopyRight.Text =
      My.Application.Info.Copyright
        ' When the company setting is on, the current date and time follow the user's name.
        If GetFirma.DatumNaDokumentima Then
            ' Only the first letter of Prezime is printed; an empty surname prints none.
            Me.txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now
        Else
            Me.txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If

    End Sub

End Class
