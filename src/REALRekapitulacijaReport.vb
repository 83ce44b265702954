' Builds a recapitulation report for one object and date range: the constructor fetches a DataSet
' from the CloudReal service with the auto-login credentials, binds its first table, then fills
' the title, the date subtitle and the footer texts. If the service reports an error or throws,
' the constructor returns early, leaving the report without data or title text. A counter shows
' the two sum labels in every group header except the first.
Imports DevExpress.XtraReports.Parameters
Imports System.Drawing.Printing
Public Class REALRekapitulacijaReport
    Private GHCount As Integer = 0
    Public Sub New(ByVal ObjekatID As String, ByVal OdDat As Date, ByVal DoDat As Date)
        InitializeComponent()
        Dim ds As New DataSet("DS_IZVJESTAJIREAL1")
        Dim CloudReal As New CloudRealEstate.CloudRealClient
        CloudReal.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        CloudReal.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        CloudReal.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudReal"))
        Dim GreskaPriDohvatu As String = ""
        Try
            ' A non-blank GreskaPriDohvatu after the call counts as a service error, and the
            ' client is closed before that check.
            ds = CloudReal.Report_Rekapitulacija(modConstants.gFirmaGUID, ObjekatID, OdDat, DoDat, GreskaPriDohvatu)
            CloudReal.Close()
            If Not String.IsNullOrWhiteSpace(GreskaPriDohvatu) Then
                modPomocneFunkcije.WarningMessage(GreskaPriDohvatu)
                Exit Sub
            End If
        Catch ex As Exception
            ' After an exception the client is aborted instead of closed.
            CloudReal.Abort()
            modPomocneFunkcije.GlobalServiceMessage("ReportF2", ex.ToString)
            Exit Sub
        End Try
        Me.DataSource = ds.Tables(0)
        Me.DataMember = "DT_Rekapitulacija"
        ds.Dispose()

        'SVAKI REPORT NA SEBI MORA IMATI STAND ALONE UCITAVANJE NAPISA...
        lblTitle.Text = LR(505, -1) '"Rekapitulacija"
        lblSubTitle.Text = LR(608, -1) & ":" & FormatDateTime(OdDat, DateFormat.GeneralDate) & "  " & LR(609, -1) & ":" & FormatDateTime(DoDat, DateFormat.GeneralDate)
        FixedResursi()
    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright


        If GetFirma.DatumNaDokumentima = True Then
            ' The user appears as first name plus surname initial, with the current date and time
            ' added only when the firm enables dates on documents.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeader1.BeforePrint
        ' GHCount belongs to the report instance and is never reset, so only the first group
        ' header printed by this instance hides the sums.
        If GHCount = 0 Then
            lblSumIznos1.Visible = False
            lblSumIznos2.Visible = False
        Else
            lblSumIznos1.Visible = True
            lblSumIznos2.Visible = True
        End If

        GHCount += 1
    End Sub
End Class
