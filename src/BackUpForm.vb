''' <summary>
''' Runs a database backup when the backup button is clicked and ImaLicencuZENDELOR returns true;
''' otherwise it shows a message box instead. CallService is started asynchronously through a
''' delegate. The callback's EndInvoke turns any exception from CallService into a warning.
''' CallService runs a local check first, then calls the cloud service with the global auto-login
''' credentials to back up the current firm by its GUID and name. Cancel calls Sviraj and closes the
''' form.
''' </summary>
Public Class BackUpForm
    Private Sub BackUpForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
    End Sub

    Private Sub Resursi()
        Text = "Back Up"
        btnCancel.Text = LR(15)
        XtraTabPage1.Text = "BackUp"
        cmdZipBackUp.Text = "Backup..."
    End Sub

    Private Sub cmdZipBackUp_Click(sender As Object, e As EventArgs) Handles cmdZipBackUp.Click
        If ImaLicencuZENDELOR() Then
            Dim MyTask As New ProcessCustomerInfoDelegate(AddressOf CallService)
            ' CallService runs on a thread-pool thread. The message and Close do not wait for it,
            ' so the form may be closed before the backup is requested.
            MyTask.BeginInvoke(Sub(ar)
                                   Try
                                       ' EndInvoke rethrows whatever CallService threw, so service
                                       ' failures are reported only in the Catch below.
                                       MyTask.EndInvoke(ar)
                                   Catch ex As Exception
                                       WarningMessage(LR(411) & " " & ex.GetBaseException().Message)
                                   End Try
                               End Sub, Nothing)

            OKMessage(LR(2231))
            Close()
        Else
            MsgBox("No HDD for BackUp")
        End If

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Sviraj("IZLAZ")
        Close()
    End Sub


    Delegate Sub ProcessCustomerInfoDelegate()

    Private Sub CallService()
        Dim strResponse As String = ""
        strResponse = classDocumentManager.BackUpDataBaseCheck()
        ' Any non-blank text from the check stops the backup before the service is contacted.
        If Not String.IsNullOrWhiteSpace(strResponse) Then
            WarningMessage(LR(411) & " " & strResponse)
            Return
        End If

        Dim WS As New CloudDocumentManager.CloudDocumentManagerClient
        Try
            WS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            WS.ClientCredentials.UserName.Password = gAutoLoginPassword
            WS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
            WS.BackUpDataBaseXML(gFirmaGUID, GetFirma.FirmaIme)
            WS.Close()
        Catch
            ' Abort rather than Close releases a faulted WCF channel, where Close could throw
            ' again. Throw keeps the original error for EndInvoke.
            WS.Abort()
            Throw
        End Try
    End Sub

End Class
