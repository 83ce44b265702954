' Builds a printable report for the record identified by ID from the CloudAlati PutniTeretni_Print
' call. The constructor runs InitializeComponent before touching any designer control, then
' fetches the data. A WebException goes to GlobalServiceMessage and any other exception to a
' warning. The header gets the firm's name and city, and PIzvjestaji1 is cleared and given a copy
' of the first returned table.
Partial Public Class ALPutniVozilaTeretniReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New(ID As String)

        InitializeComponent()

        Dim cloud As New LineWin.CloudAlati.CloudAlatiClient
        cloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloud.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim DS As New DataSet
        Dim errMsg As String = String.Empty
        Try
            DS = cloud.PutniTeretni_Print(gFirmaGUID, ID, errMsg)
            cloud.Close()
            If errMsg <> "" Then
                WarningMessage(errMsg)
            End If
        Catch er As System.Net.WebException
            GlobalServiceMessage("ALPutniVozilaTeretniReport", er.ToString)
        Catch ex As Exception
            WarningMessage(errMsg & "-->" & ex.ToString)
        End Try

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtMojaFirmaGrad.Text = GetFirma.GradIme

        PIzvjestaji1.Tables.Clear()
        If DS IsNot Nothing AndAlso DS.Tables.Count > 0 Then
            PIzvjestaji1.Tables.Add(DS.Tables(0).Copy)
        End If

        DS.Dispose()

    End Sub

End Class
