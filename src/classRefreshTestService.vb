' Makes a test call to the CloudCommon service with the auto-login credentials and the company
' GUID. It then hands the returned message to the form on the form's own thread. Any failure
' yields an empty message.
Imports System.Threading
Imports System.ServiceModel

Class classRefreshTestService
    Private Delegate Sub CallClientRefresh(Message As String)
    Private _clientApp As Form
    Private _callClientRefresh As CallClientRefresh

    Sub New(clientApp As MainForm)
        Me._clientApp = clientApp
        ' Binding to the form's RefreshTestServiceEnd lets Invoke run the result handler on the
        ' thread that owns the form.
        Me._callClientRefresh = AddressOf clientApp.RefreshTestServiceEnd
    End Sub

    Public Sub RefreshService()
        ' Only an unnamed thread is named "Test", and that name later decides whether the form is
        ' notified.
        If Thread.CurrentThread.Name = vbNullString Then Thread.CurrentThread.Name = "Test"
        Dim vMsg = ""
        Dim cloudCommonClient As CloudCommon.CloudCommonClient = New CloudCommon.CloudCommonClient
        cloudCommonClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        cloudCommonClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        cloudCommonClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudCommon"))
        Try
            vMsg = cloudCommonClient.Test(gFirmaGUID)
            cloudCommonClient.Close()
        Catch ex As Exception
            ' A failed call aborts the channel rather than closing it, and vMsg stays "", which is
            ' what the form then receives.
            cloudCommonClient.Abort()
        End Try
        If Thread.CurrentThread.Name = "Test" Then _clientApp.Invoke(Me._callClientRefresh, vMsg)
    End Sub

End Class
