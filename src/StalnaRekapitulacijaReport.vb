' Fills the report by fetching StalnaRekapitulacija data from the CloudGK service for the current
' firm and a date range. Titles and column labels are set from the localized LR texts. The
' constructor does all the work in order: the service call, titles and labels (only when
' ReportName matches), then FixedResursi, then binding to the first returned table. A service
' error message or an exception shows a message and ends the constructor early, before
' FixedResursi and data binding run.
Imports LineWin.CloudGK

Public Class StalnaRekapitulacijaReport 

    Public Sub New(ReportName As String, OdDat As DateTime, DoDat As DateTime, Vrsta As Short, isPoDatNalog As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim ErrorMsg As String = String.Empty
        Dim myDataSet As New DataSet("DS_Reports1")
        ' The service takes the date-basis choice as an integer: 1 when isPoDatNalog is True,
        ' otherwise 0.
        Dim PoDatNal As Integer = 0

        If isPoDatNalog = True Then
            PoDatNal = 1
        End If

        If ReportName = "StalnaRekapitulacija" Then

            ' Credentials come from the auto-login globals, and the endpoint comes from the URI
            ' looked up under the CloudGK key.
            Dim trans As New CloudGKClient
            trans.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            trans.ClientCredentials.UserName.Password = gAutoLoginPassword
            trans.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

            Try
                myDataSet = trans.StalnaRekapitulacija(gFirmaGUID, OdDat, DoDat, Vrsta, PoDatNal, ErrorMsg)
                trans.Close()
                If Not String.IsNullOrWhiteSpace(ErrorMsg) Then
                    WarningMessage(ErrorMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort is used rather than Close because the channel may be faulted after an
                ' exception.
                trans.Abort()
                GlobalServiceMessage("StalnaRekalpitulacijaReport", ex.ToString)
                Exit Sub
            End Try

            ' The title suffix marks the date basis: (DD) when isPoDatNalog is False and (DN) when
            ' it is True.
            If Not isPoDatNalog Then
                txtTitle.Text = LR(102).ToUpper() & " - " & LR(505).ToUpper() & " (DD)"
            Else
                txtTitle.Text = LR(102).ToUpper() & " - " & LR(505).ToUpper() & " (DN)"
            End If

            txtSubTitle.Text = LR(608) & ": " & FormatDateTime(OdDat, DateFormat.ShortDate) & "  " & LR(609) & ": " & FormatDateTime(DoDat, DateFormat.ShortDate)

            'Second Fase - ostali labels
            lblSifra.Text = LR(181)
            lblDatum.Text = LR(788)
            lblNaziv.Text = LR(909)
            lblPrethodni.Text = LR(2747)
            lblTekuci.Text = LR(618)
            lblKrajnji.Text = LR(619)
            lblPocDug.Text = LR(1036)
            lblPocPot.Text = LR(919)
            lblPocSal.Text = LR(900)
            lblTekNab.Text = LR(1036)
            lblTekRasNab.Text = LR(882) & " " & LR(1036)
            lblTekRasOtp.Text = LR(882) & " " & LR(919)
            lblTekAmort.Text = LR(880)
            lblKrajDug.Text = LR(1036)
            lblKrajPot.Text = LR(919)
            lblKrajSal.Text = LR(900)
            lblTotal.Text = LR(619) & ":"
        End If

        'ovo je uvijek zadnje
        FixedResursi()

        'Source podataka
        Me.DataSource = myDataSet.Tables(0)
        Me.DataMember = "DTStalnaRekapitulacija"
        myDataSet.Dispose()

    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        lblValuta.Text = "(" & GetFirma.DomVal & ")"

        If GetFirma.DatumNaDokumentima = True Then
            ' When DatumNaDokumentima is set, the current date and time follow the first name and
            ' surname initial, so a surname starting with K gives "Ime K. " and then Now.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
