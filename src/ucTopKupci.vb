' Requests dashboard data from the cloud dashboard web service when the control loads and binds
' the first returned table to the pivot grid. Osvjezi configures a fresh client with auto-login
' credentials and endpoint, then starts an asynchronous call; the completion handler binds the
' result, hides the progress indicator and closes the client.
Imports LineWin
Imports System.ServiceModel

Public Class ucTopKupci

    Private WithEvents wSVC As CloudDashboard.CloudDashboardClient

    Private Sub ucTopKupci_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        System.Threading.Thread.Sleep(250)

        Application.DoEvents()

        Osvjezi()
    End Sub

    Private Sub Osvjezi()

        wSVC = New CloudDashboard.CloudDashboardClient
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudDashboard"))

        Try
            ' The client is passed as user state so the completion handler closes the instance
            ' that made this call, even if wSVC is replaced meanwhile.
            wSVC.Dashboard_TopKupciDobavljaciAsync(gFirmaGUID, 0, wSVC)

        Catch comEx As ServiceModel.CommunicationException
            GlobalWebServiceMessage()
        Catch ex As Exception
            GlobalServiceMessage(Me.GetType.Name & "-" & System.Reflection.MethodInfo.GetCurrentMethod.Name, ex.ToString)
        End Try
    End Sub

    Private Sub wSVC_Dashboard_TopKupciDobavljaciCompleted(sender As Object, e As CloudDashboard.Dashboard_TopKupciDobavljaciCompletedEventArgs) Handles wSVC.Dashboard_TopKupciDobavljaciCompleted
        Dim t As CloudDashboard.CloudDashboardClient = e.UserState

        ' Data is bound only when the channel isn't faulted and the call returned no error;
        ' otherwise the grid keeps its previous data source.
        If t.State <> ServiceModel.CommunicationState.Faulted AndAlso e.Error Is Nothing Then
            Dim aDT As DataTable = New DataTable
            aDT = e.Result.Tables(0)

            Pivot.DataSource = aDT
        End If

        ' Runs on success and failure alike, so the progress indicator never stays visible.
        ProgressStanja.Visible = False

        Try
            t.Close()
        Catch ex As Exception
            wSVC.Abort()
        End Try

    End Sub

End Class
