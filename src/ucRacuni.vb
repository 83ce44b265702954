' Loads the company's invoice rows from the cloud dashboard service into the grid. The service is
' called only when online; offline, the progress indicator is simply hidden. The completion
' handler hides the progress indicator, closes the client, drops all rows unless the user has the
' rights, then appends each row's amount to its description and binds the table.
Imports LineWin.CloudDashboard

Public Class ucRacuni

    Private WithEvents wSVC As CloudDashboardClient

    Private Sub ucRacuni_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Resursi()
        Call PopulateRacuni()
    End Sub

    Private Sub Resursi()
        GView.ViewCaption = $"{LR(1438, -1)} {FormatDateTime(Now, DateFormat.ShortDate)}"
    End Sub

    Private Sub PopulateRacuni()
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            wSVC = New CloudDashboardClient
            wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
            wSVC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDashboard"))
            Try
                ' The client is passed as user state so the completion handler can read its state
                ' and close it.
                wSVC.Dashboard_RacuniAsync(gFirmaGUID, wSVC)
            Catch ex As Exception
                ProgressStanja.Visible = False
                wSVC.Abort()
                GlobalServiceMessage(Me.GetType.Name & "-" & System.Reflection.MethodInfo.GetCurrentMethod.Name, ex.ToString)
            End Try
        Else
            ProgressStanja.Visible = False
        End If
    End Sub

    Private Sub wSVC_Dashboard_RacuniCompleted(sender As Object, e As Dashboard_RacuniCompletedEventArgs) Handles wSVC.Dashboard_RacuniCompleted
        Dim WCFService As CloudDashboardClient = e.UserState
        Dim CommunicationState As System.ServiceModel.CommunicationState = WCFService.State

        Dim dt As New DataTable

        ' On a faulted channel or an error, dt stays an empty table, so the grid is bound to no
        ' rows.
        If (CommunicationState <> System.ServiceModel.CommunicationState.Faulted) AndAlso (e.Error Is Nothing) Then
            dt = e.Result.Tables(0)
        End If

        ProgressStanja.Visible = False

        Try
            WCFService.Close()
        Catch ex As Exception
            wSVC.Abort()
        End Try

        '/////////////////////////////////////////////////////////////////////////////////////

        For Each row As DataRow In dt.Select()
            ' The check does not depend on the row, so either every row is deleted or none is.
            If GetUser.UserRights(gFirmaGUID).GK < 4 OrElse GetUser.UserRights(gFirmaGUID).mnuGK = 0 Then
                row.Delete()
            End If
        Next

        ' Select() returns only current rows, so rows deleted above are skipped here.
        For Each row As DataRow In dt.Select()
            ' For example, Opis "A" with Field2 12.5 becomes "A 12.50".
            row("Opis") = $"{row("Opis")} {FormatNumber(row("Field2"), 2)}"
        Next

        GControl.DataSource = dt

    End Sub

End Class
