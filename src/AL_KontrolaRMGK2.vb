' Opens a form whose caption and two grids come from three Friend fields, which the caller must
' set before the form loads. On load, each grid gets the first table of its own CloudAlati service
' call, keyed by the company GUID and those fields. Each call builds and closes its own client. A
' failed call shows the exception and leaves only its own grid unfilled.
Imports LineWin.modConstants
Imports LineWin.modPomocneFunkcije
Public Class AL_KontrolaRMGK2
    Friend myVN As String = ""
    Friend myNALOG As String = ""
    Friend myDatNalog As Date

    Private Sub AL_KontrolaRMGK2_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "Nalog: " & myVN & " - " & myNALOG & " (" & myDatNalog & ")"
        Call PopulateGridGK()
        Call PopulateGridRM()
    End Sub
    Private Sub PopulateGridGK()

        Dim clientCL As New CloudAlati.CloudAlatiClient
        clientCL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        clientCL.ClientCredentials.UserName.Password = gAutoLoginPassword
        clientCL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim _dt_Operateri As New DataSet("DS")

        Try
            _dt_Operateri = clientCL.KontrolaGKRM_GK(gFirmaGUID, myVN, myNALOG, myDatNalog)
            clientCL.Close()
        Catch ex As Exception
            ' Abort rather than Close, because the channel may be faulted after an exception.
            clientCL.Abort()
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' Binds a copy of the first table, detached from the DataSet that is disposed below.
        GCGK.DataSource = _dt_Operateri.Tables(0).Copy()


        _dt_Operateri.Dispose()

    End Sub
    Private Sub PopulateGridRM()

        Dim clientCL As New CloudAlati.CloudAlatiClient
        clientCL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        clientCL.ClientCredentials.UserName.Password = gAutoLoginPassword
        clientCL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim _dt_Operateri As New DataSet("DS")

        Try
            ' Unlike the GK call, this one also passes gLanguage.
            _dt_Operateri = clientCL.KontrolaGKRM_RM(gFirmaGUID, myVN, myNALOG, myDatNalog, gLanguage)
            clientCL.Close()
        Catch ex As Exception
            clientCL.Abort()
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        GCRM.DataSource = _dt_Operateri.Tables(0).Copy()


        _dt_Operateri.Dispose()

    End Sub
End Class
