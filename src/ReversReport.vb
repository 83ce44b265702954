''' <summary>
''' Builds a printable report whose rows come from a cloud service and whose labels are filled just
''' before printing. The constructor turns the sender code into a mode string and loads the data
''' straight away. That mode is shared: it is sent with the service query and also picks the title
''' text. Label texts come from LR calls plus the company name and current user.
''' </summary>
Public Class ReversReport
    Dim MyPosiljalac As String = ""

    Public Sub New(ByVal zaSifru As String, ByVal Posiljalac As Int16)
        InitializeComponent()

        ' Only code 5 gives "Stalna"; every other value gives "Sitni".
        If Posiljalac = 5 Then
            MyPosiljalac = "Stalna"
        Else
            MyPosiljalac = "Sitni"
        End If

        ' Must run after the mode is set, because the service call sends it.
        DataBase(zaSifru)
    End Sub
    Private Sub ReversReport_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Resursi()
    End Sub

    Private Sub Resursi()

        txtFirma.Text = GetFirma.FirmaIme

        If MyPosiljalac = "Sitni" Then
            txtTitle.Text = LR(107, -1)
        Else
            txtTitle.Text = LR(94, -1)
        End If

        txtBroj.Text = LR(369, -1)
        txtDatum.Text = LR(261, -1)

        txtSifra.Text = LR(181, -1)
        txtNaziv.Text = LR(909, -1)
        txtOvlastena.Text = LR(2238, -1)
        txtZaposleni.Text = LR(256, -1)
        txtCopyRight.Text = My.Application.Info.Copyright

        ' When the company flag is set, the current date and time follow the first name and
        ' surname initial.
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + CStr(Now)
        Else
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If


    End Sub

    Private Sub DataBase(ByVal zaSifru As String)
        Dim _CloudSifrarnici As New CloudSifrarnici.CloudSifrarniciClient

        _CloudSifrarnici.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _CloudSifrarnici.ClientCredentials.UserName.Password = gAutoLoginPassword
        _CloudSifrarnici.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Dim MyMessageOUT As String = String.Empty

        Try
            ' Copy is needed because a DataTable can belong to only one DataSet.
            SisReportsDS1.Tables.Clear()
            SisReportsDS1.Tables.Add(_CloudSifrarnici.Print_Reversi(gFirmaGUID, zaSifru, MyPosiljalac, MyMessageOUT).Tables(0).Copy)
            ' A non-empty service message is shown as a warning, but the returned rows are still
            ' used.
            If MyMessageOUT <> "" Then WarningMessage(MyMessageOUT)
        Catch ex As System.Net.WebException
            GlobalServiceMessage("ReversReport", ex.ToString)
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' A faulted channel is aborted, since Close on it would throw.
            If _CloudSifrarnici.State = System.ServiceModel.CommunicationState.Faulted Then _CloudSifrarnici.Abort() Else _CloudSifrarnici.Close()
        End Try
    End Sub



End Class
