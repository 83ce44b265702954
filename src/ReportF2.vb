Imports DevExpress.XtraReports.UI
Imports LineWin.CloudServisiVozila

Public Class ReportF2

    Public Sub New(Posiljalac As Integer, OdDat As Date, DoDat As Date, Optional Vrsta As Integer = 0)

        InitializeComponent()
        '================================================================

        Dim noviDataSet As New DataSet("DS_Reports")
        ' Code 1004 requests the periodic report for OdDat to DoDat, filtered by Vrsta. Code 1005
        ' requests the control report, which takes only the firm GUID.
        Select Case Posiljalac
            Case 1004
                ' Each branch builds its own client with the auto-login credentials and replaces
                ' the endpoint address with the URI resolved for the service name before calling
                ' it.
                Dim proxy = New CloudServisiVozilaClient
                proxy.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
                proxy.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
                proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))
                Dim strSQLServerError As String = ""
                Try
                    ' The service reports database errors through the ByRef string rather than by
                    ' throwing. A non-blank value shows a warning and exits before binding.
                    noviDataSet = proxy.Report_PeriodicniIzvjestaj(gFirmaGUID, OdDat, DoDat, Vrsta, gServisiVozilaObjekatID, strSQLServerError)
                    proxy.Close()
                    If Not String.IsNullOrWhiteSpace(strSQLServerError) Then
                        modPomocneFunkcije.WarningMessage(strSQLServerError)
                        Exit Sub
                    End If
                Catch ex As Exception
                    ' Abort is used instead of Close because a channel that threw may be faulted
                    ' and unable to close normally.
                    proxy.Abort()
                    modPomocneFunkcije.GlobalServiceMessage("ReportF2", ex.ToString)
                    Exit Sub
                End Try
            Case 1005
                Dim proxy = New CloudServisiVozilaClient
                proxy.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
                proxy.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
                proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))
                Dim strSQLServerError As String = ""
                Try
                    noviDataSet = proxy.Report_KontrolniIzvjestaj(gFirmaGUID, strSQLServerError)
                    proxy.Close()
                    If Not String.IsNullOrWhiteSpace(strSQLServerError) Then
                        modPomocneFunkcije.WarningMessage(strSQLServerError)
                        Exit Sub
                    End If
                Catch ex As Exception
                    proxy.Abort()
                    modPomocneFunkcije.GlobalServiceMessage("ReportF2", ex.ToString)
                    Exit Sub
                End Try
        End Select

        ' Only the first returned table is bound, and DataMember names the DT2 table.
        Me.DataSource = noviDataSet.Tables(0)
        Me.DataMember = "DT2"
        noviDataSet.Dispose()
        '================================================================


        FixedResursi()

        Select Case Posiljalac
            Case 1004
                ' Vrsta 0, the default, selects one title resource, and any other value selects
                ' the alternative.
                If Vrsta = 0 Then
                    Me.txtTitle.Text = modPomocneFunkcije.LR(842, -1)
                Else
                    Me.txtTitle.Text = modPomocneFunkcije.LR(2221, -1)
                End If
                ' The "from" and "to" resource words surround both dates, shown in short date
                ' format.
                Me.txtSubTitle.Text = LR(608, -1) & " " & FormatDateTime(OdDat, DateFormat.ShortDate) & " " & LR(609, -1) & " " & FormatDateTime(DoDat, DateFormat.ShortDate)
                Me.lblF1.Text = modPomocneFunkcije.LR(336, -1)
                Me.lblF2.Text = modPomocneFunkcije.LR(1308, -1)
            Case 1005
                Me.txtTitle.Text = modPomocneFunkcije.LR(1692, -1)
                ' The control report has no period, so its subtitle is cleared.
                Me.txtSubTitle.Text = ""
                Me.lblF1.Text = modPomocneFunkcije.LR(336, -1)
                Me.lblF2.Text = modPomocneFunkcije.LR(1308, -1)
        End Select
        '================================================================
    End Sub

    Private Sub FixedResursi()
        Me.txtMojaFirma.Text = GetFirma.FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright.ToString

        ' A firm setting decides whether the current date and time follow the first name and
        ' surname initial, as in "Ana P. " plus Now.
        If GetFirma.DatumNaDokumentima Then
            Me.txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now
        Else
            Me.txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If
    End Sub

End Class
