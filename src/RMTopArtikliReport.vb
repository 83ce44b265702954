Imports System.ServiceModel

Public Class RMTopArtikliReport

    Public Sub New(ByVal OdDat As DateTime, ByVal DoDat As DateTime, ByVal Vrsta As Short, ByVal VS As Short, ByVal nizSkladista As String)
        InitializeComponent()

        Dim DS As New DataSet("RMIzvjestaji")
        Dim i As Integer = 0

        ' The client gets the auto-login credentials and a named endpoint before the call. It is
        ' closed on success and aborted in the catch, because a faulted WCF channel cannot be
        ' closed gracefully.
        Dim CloudClient As New CloudRM5.CloudRM5Client
        CloudClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM5"))

        Dim errMsg As String = ""

        Try
            DS = CloudClient.Report_TopArtikli(gFirmaGUID, nizSkladista, OdDat, DoDat, Vrsta, VS, errMsg)
            CloudClient.Close()

            ' A non-empty errMsg means the service reported a failure, so nothing is bound and the
            ' labels stay unset.
            If Not String.IsNullOrWhiteSpace(errMsg) Then
                WarningMessage(errMsg)
                Exit Sub
            End If
        Catch ex As Exception
            CloudClient.Abort()
            GlobalServiceMessage("RMTopArtikliReport", ex.ToString)
            Exit Sub
        End Try


        'profitna ili ne - hardcode - nema profita
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            For i = 0 To DS.Tables(0).Rows.Count - 1
                DS.Tables(0).Rows(i)("MARZA") = 0D
            Next
            ' Marks the zeroed rows as unchanged after the in-place edits.
            DS.AcceptChanges()
        End If

        Me.DataSource = DS.Tables(0)
        Me.DataMember = "DT_TopArtikli"
        DS.Dispose()

        txtTitle.Text = LR(3190)
        ' VS 1 and 2 have their own suffix resources, and any other value uses resource 88.
        Select Case VS
            Case 1
                txtTitle.Text = txtTitle.Text & " - " & LR(73)
            Case 2
                txtTitle.Text = txtTitle.Text & " - " & LR(86)
            Case Else
                txtTitle.Text = txtTitle.Text & " - " & LR(88)
        End Select

        txtSubTitle.Text = LR(608) & " " & FormatDateTime(OdDat, DateFormat.ShortDate) & " " & LR(609) & " " & FormatDateTime(DoDat, DateFormat.ShortDate)

        lblRBR.Text = LR(481)
        lblSifra.Text = LR(181)
        lblNaziv.Text = LR(336)
        lblJM.Text = LR(1073)
        lblKol.Text = LR(929)
        lblMarza.Text = LR(1035)
        lblVPV.Text = LR(2440)
        lblMPV.Text = LR(2671)

        FixedResursi()

    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme

        txtCopyRight.Text = My.Application.Info.Copyright

        If GetFirma.DatumNaDokumentima = True Then
            ' Only the first letter of the surname is kept, followed by a period.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
