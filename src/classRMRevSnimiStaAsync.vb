''' <summary>
''' Saves one revers line held in a classRMRevSta through CloudRMSCH on a background thread and
''' reports the outcome to ReversiForm.SnimiStaEnd on the form's thread.
''' </summary>
Public Class classRMRevSnimiStaAsync

    Private Delegate Sub CallClientSync(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)

    Private _clientApp As ReversiForm
    Private _IsNew As Boolean
    Private _instancaKlase As classRMRevSta

    ''' <summary>The line's id before the save, by which the form finds its grid row.</summary>
    Friend oldID As Integer

    Sub New(ByVal _Forma As DevExpress.XtraEditors.XtraForm, ByVal isNew As Boolean, ByVal Klasa As classRMRevSta, ByVal ImeForme As String)
        _clientApp = CType(_Forma, ReversiForm)
        _IsNew = isNew
        _instancaKlase = Klasa
    End Sub

    ''' <summary>
    ''' Copies the line into the service's data contract (same property names) and saves it as an
    ''' ordinary line (TipStavke 0); the form gets the old id, the new id and the service's message.
    ''' </summary>
    Friend Sub SnimiSta()
        Dim newID As Integer = 0
        Dim poruka As String = String.Empty
        Dim client As New CloudRMSCH.CloudRMSCHClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMSCH"))
        Try
            Dim ugovor As New CloudRMSCH.classRMRevSta
            For Each p As System.Reflection.PropertyInfo In GetType(CloudRMSCH.classRMRevSta).GetProperties()
                Dim izvor As System.Reflection.PropertyInfo = GetType(classRMRevSta).GetProperty(p.Name)
                If izvor IsNot Nothing AndAlso p.CanWrite Then p.SetValue(ugovor, izvor.GetValue(_instancaKlase, Nothing), Nothing)
            Next
            Dim odgovor As CloudRMSCH.SCHSnimiResponse = client.SaveRevSta(New CloudRMSCH.RMRevStaReq(gFirmaGUID, _IsNew, 0, ugovor))
            client.Close()
            newID = odgovor.newID
            poruka = odgovor.sOdgovor
        Catch ex As Exception
            client.Abort()
            poruka = ex.Message
            GlobalServiceMessage(Me.GetType().Name & "-SnimiSta", ex.ToString)
        End Try
        ' A screen closed before the answer came hears nothing.
        If _clientApp.IsDisposed Then Exit Sub
        Try
            _clientApp.Invoke(New CallClientSync(AddressOf _clientApp.SnimiStaEnd), New Object() {oldID, newID, poruka})
        Catch ex As Exception When TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is InvalidOperationException
        End Try
    End Sub

End Class
