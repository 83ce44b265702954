' Builds a report by fetching a dataset from the remote CloudRM service with the stored auto-login
' credentials, copying its "RobnoTablica" table into the report's own dataset, then filling the
' header from the warehouse record and localized captions. The constructor must call
' InitializeComponent before it touches any control. On a service error message or an exception it
' reports the problem and returns early, leaving the report without data.
Imports LineWin
Imports DevExpress.XtraReports.UI
Imports LineWin.CloudRM

Public Class TKUReport

    Public Sub New(ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short)

        '
        ' Required for Windows Form Designer support
        '
        InitializeComponent()

        Dim ds As New DataSet("Izvjestaji1")

        Dim reportClient As New CloudRMClient
        Dim sError As String = String.Empty
        reportClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        reportClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        reportClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Try
            ds = reportClient.Report_TKU(gFirmaGUID, gLanguage, Sklad, OdDat, DoDat, DnevnaObrada, sError)
            ' Close runs before sError is checked, so the channel is shut down even when the
            ' service returns an error message.
            reportClient.Close()
            If (Not String.IsNullOrEmpty(sError)) Then
                WarningMessage(sError)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort is used because a faulted WCF channel throws on Close.
            reportClient.Abort()
            GlobalServiceMessage("TKUReport", ex.ToString)
            Exit Sub
        End Try

        Dim Skl As classSklad

        Me.RmIzvjestaji1.Tables.Clear()
        ' Copy is required because a DataTable can belong to only one DataSet, and this one still
        ' belongs to ds.
        Me.RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy())
        ds.Dispose()

        Skl = New classSklad(Sklad)

        FixedResursi()

        Me.txtTitle.Text = LR(2133, -1)

        lblFirma1.Text = Skl.NazivSkladista
        lblFirma2.Text = Skl.SKH_JIB
        lblFirma3.Text = Skl.SKH_Adresa
        lblFirma4.Text = Skl.SKH_ZIP + " " + Skl.SKH_GradIme
        lblFirma5.Text = Skl.SKH_Telefon

        ' A warehouse type of 2 takes caption 1041 and any other type takes 1040; both then add
        ' the number and name, giving "caption: 7 - name".
        If (Skl.VrstaSkladista = 2) Then
            lblProdavnica.Text = LR(1041, -1) + ": " + CStr(Sklad) + " - " + Skl.NazivSkladista
        Else
            lblProdavnica.Text = LR(1040, -1) + ": " + CStr(Sklad) + " - " + Skl.NazivSkladista
        End If

        lblRBR.Text = LR(481, -1)
        lblDatum.Text = LR(261, -1)
        lblOpis.Text = LR(337, -1)
        lblRazduzenje.Text = LR(709, -1)

        lblUkupno.Text = LR(557, -1)

        lblOvastena.Text = LR(2238, -1)

        Skl.Dispose()
    End Sub

    Private Sub FixedResursi()
        Me.txtMojaFirma.Text = LineWin.modMain.GetFirma.FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright
        If modMain.GetFirma.DatumNaDokumentima Then
            ' Builds the first name plus the surname's first letter and a period, and adds the
            ' current date and time only when the firm setting allows it.
            Me.txtUser.Text = modMain.GetUser.Ime + " " + Strings.Left(modMain.GetUser.Prezime, 1) + ". " + CStr(Now)
        Else
            Me.txtUser.Text = modMain.GetUser.Ime + " " + Strings.Left(modMain.GetUser.Prezime, 1) + ". "
        End If
    End Sub

End Class
