''' <summary>
''' Saves one recurring-invoice header held in a classSCHZag, with its schedule table, through
''' CloudRMSCH on a background thread and reports the outcome to FaktureSchedule.SnimiZagEnd on
''' the form's thread.
''' </summary>
Public Class classSCHSnimiZagAsync

    Private Delegate Sub CallClientSync(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)

    Private _clientApp As FaktureSchedule
    Private _IsNew As Boolean
    Private _instancaKlase As classSCHZag

    ''' <summary>The header's id before the save, by which the form finds its grid row.</summary>
    Friend oldID As Integer
    ''' <summary>The schedule rows sent with the header.</summary>
    Friend pomocniDT As DataTable

    Sub New(ByVal _Forma As DevExpress.XtraEditors.XtraForm, ByVal isNew As Boolean, ByVal Klasa As classSCHZag, ByVal ImeForme As String)
        _clientApp = CType(_Forma, FaktureSchedule)
        _IsNew = isNew
        _instancaKlase = Klasa
    End Sub

    ''' <summary>
    ''' Copies the header into the service's data contract (same property names) and saves it with
    ''' pomocniDT; the form gets the old id, the new id and the service's message.
    ''' </summary>
    Friend Sub SnimiZag()
        Dim newID As Integer = 0
        Dim poruka As String = String.Empty
        Dim client As New CloudRMSCH.CloudRMSCHClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMSCH"))
        Try
            Dim ugovor As New CloudRMSCH.classSCHZag
            For Each p As System.Reflection.PropertyInfo In GetType(CloudRMSCH.classSCHZag).GetProperties()
                Dim izvor As System.Reflection.PropertyInfo = GetType(classSCHZag).GetProperty(p.Name)
                If izvor IsNot Nothing AndAlso p.CanWrite AndAlso p.PropertyType.IsAssignableFrom(izvor.PropertyType) Then p.SetValue(ugovor, izvor.GetValue(_instancaKlase, Nothing), Nothing)
            Next
            Dim odgovor As CloudRMSCH.SCHSnimiResponse = client.SaveZag(New CloudRMSCH.SCHSnimiZagRequest(gFirmaGUID, _IsNew, ugovor, pomocniDT))
            client.Close()
            newID = odgovor.newID
            poruka = odgovor.sOdgovor
        Catch ex As Exception
            client.Abort()
            poruka = ex.Message
            GlobalServiceMessage(Me.GetType().Name & "-SnimiZag", ex.ToString)
        End Try
        _clientApp.Invoke(New CallClientSync(AddressOf _clientApp.SnimiZagEnd), New Object() {oldID, newID, poruka})
    End Sub

End Class
