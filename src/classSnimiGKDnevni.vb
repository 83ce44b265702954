Public Class classSnimiGKDnevni

#Region "Deklaracije"
   Private Delegate Sub CallClientSync(ByVal tmpID As Integer, ByVal NewID As Integer, ByVal Message As String)
   Private _callClient As CallClientSync
   Private _clientApp As Windows.Forms.Form

   Private _IsNew As Boolean
   Private _DSS As DataSet
#End Region

   ''' <summary>
   ''' Leaves _clientApp and _callClient as Nothing, so no completion callback can reach a form.
   ''' </summary>
   Public Sub New(ByVal IsNew As Boolean, ByVal DSS As DataSet)
      _IsNew = IsNew
      _DSS = DSS
   End Sub

   Public Sub New(ByVal clientApp As LineWin.GKDnevniForm, ByVal IsNew As Boolean, ByVal DSS As DataSet)
      'Windows Client app
      _clientApp = clientApp
      _IsNew = IsNew
      _DSS = DSS

      _callClient = AddressOf clientApp.SnimiStavkuThreadEnd

   End Sub

   Public Sub SnimiStavku()

      ' Thread.Name can be set only once, so an existing name is kept. The completion callback
      ' below runs only when the thread carries this exact name.
      If Threading.Thread.CurrentThread.Name = Nothing Then
         Threading.Thread.CurrentThread.Name = "SnimiGKDnevni"
      End If

      Dim WcfClient As New CloudGK.CloudGKClient
      WcfClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
      WcfClient.ClientCredentials.UserName.Password = gAutoLoginPassword
      WcfClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

      Dim Result As Integer
      Dim Message As String = String.Empty
      Dim NewID As Integer = Nothing
      Try
         'proces dohvaćanje slobodnog broja i upisa podataka - prvo je sretno došao, napunio šalter i uzeo slobodan broj, a ostali moraju čekati da on to završi.
         Result = WcfClient.SnimiStavku(gFirmaGUID, _IsNew, _DSS, NewID, Message)

         WcfClient.Close()

         'Slanje javljanja o završetku obrade - ovaj dio koda vrši se isključivo ako se metoda poziva iz WinClient aplikacije
         'Slanje poruke nakon uspješnoog završetka metode. 
         Dim threadLocalData As String = System.Threading.Thread.CurrentThread.Name
         If threadLocalData = "SnimiGKDnevni" Then
            Try
               ' Invoke runs the form's handler on its UI thread and waits for it to finish.
               ' Arguments go by position as NewID, Result, Message. Any failure here is
               ' swallowed, including the missing form left by the first constructor.
               _clientApp.Invoke(_callClient, New Object() {NewID, Result, Message})
            Catch ex As Exception
            End Try
         End If

      Catch ex As Exception
         WcfClient.Abort()
         GlobalServiceMessage("classGKSingle-SnimiStavku", ex.ToString)
      End Try

      System.Threading.Thread.Sleep(1)

   End Sub

   ''' <summary>
   ''' Returns the service result code, or 0 if the call throws. sMessage carries the service
   ''' message back, and the new record number is dropped.
   ''' </summary>
   Friend Function SnimiStakvuSync(ByRef sMessage As String) As Integer

      Dim WcfClient As New CloudGK.CloudGKClient
      WcfClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
      WcfClient.ClientCredentials.UserName.Password = gAutoLoginPassword
      WcfClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

      Dim Result As Integer = 0
      Dim pID As Integer = 0
      Try
         'proces dohvaćanje slobodnog broja i upisa podataka - prvo je sretno došao, napunio šalter i uzeo slobodan broj, a ostali moraju čekati da on to završi.
         Result = WcfClient.SnimiStavku(gFirmaGUID, _IsNew, _DSS, pID, sMessage)
         WcfClient.Close()
      Catch ex As Exception
         WcfClient.Abort()
         GlobalServiceMessage("classGKSingle-SniniStavkuSync", ex.ToString)
      End Try

      Return Result

   End Function


End Class
