' Load pauses 250 ms and pumps pending messages, then Osvjezi starts an asynchronous call for kind
' 1. The completion handler binds the first table of the answer to the pivot, hides the progress
' indicator and closes the client. Each refresh builds a new client in the wSVC field.
Imports System.ServiceModel

''' <summary>
''' Dashboard panel: the suppliers with the largest balance (Dashboard_TopKupciDobavljaci, vrsta 1),
''' shown as the top seven in the pivot and its chart, as ucTopKupci does for customers (vrsta 0).
''' </summary>
Public Class ucTopDobavljaci

    Private WithEvents wSVC As CloudDashboard.CloudDashboardClient

    Private Sub ucTopDobavljaci_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        System.Threading.Thread.Sleep(250)

        Application.DoEvents()

        Osvjezi()
    End Sub

    Friend Sub Osvjezi()

        wSVC = New CloudDashboard.CloudDashboardClient
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudDashboard"))

        Try
            ' The client itself travels as the user state, so the completion handler closes the
            ' client that made this call even if a later refresh has replaced wSVC.
            wSVC.Dashboard_TopKupciDobavljaciAsync(gFirmaGUID, 1, wSVC)

        Catch comEx As ServiceModel.CommunicationException
            GlobalWebServiceMessage()
        Catch ex As Exception
            GlobalServiceMessage(Me.GetType.Name & "-" & System.Reflection.MethodInfo.GetCurrentMethod.Name, ex.ToString)
        End Try
    End Sub

    Private Sub wSVC_Dashboard_TopKupciDobavljaciCompleted(sender As Object, e As CloudDashboard.Dashboard_TopKupciDobavljaciCompletedEventArgs) Handles wSVC.Dashboard_TopKupciDobavljaciCompleted
        Dim t As CloudDashboard.CloudDashboardClient = e.UserState

        ' The answer is read only when the channel is not faulted and no error came back;
        ' otherwise the pivot keeps its earlier data.
        If t.State <> ServiceModel.CommunicationState.Faulted AndAlso e.Error Is Nothing Then
            Pivot.DataSource = e.Result.Tables(0)
        End If

        ' The indicator is hidden on success and on failure alike.
        ProgressStanja.Visible = False

        Try
            t.Close()
        Catch ex As Exception
            wSVC.Abort()
        End Try

    End Sub

End Class
