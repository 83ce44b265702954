''' <summary>
''' Sends job settings to the CloudRM service and reads jobs back from it. SaveJob sends the
''' SCH_Faktura_Broj, SCH_Faktura_Godina and SCH_Faktura_Skladiste properties together with the
''' frequency and active-range values it is given, so set those properties before calling it.
''' LoadJobByFazID looks a job up by number and LoadJobByJobName by name. Each of these three
''' methods builds its own CloudRMClient with the global auto-login credentials and the endpoint
''' from Get_BL_Service_URI("CloudRM"). Each makes one call, closes the client and returns the
''' service's string.
''' </summary>
Public Class classFaktureScheduler : Implements IDisposable
    Dim _JOB_Postoji As Boolean = False
    Dim sqlA As String
    Private disposedValue As Boolean = False        ' To detect redundant calls

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
    Private _SCH_Faktura_Broj As String

    Public Property SCH_Faktura_Broj() As String
        Get
            Return _SCH_Faktura_Broj
        End Get
        Set(value As String)
            _SCH_Faktura_Broj = value
        End Set
    End Property

    Private _SCH_Faktura_Skladiste As String

    Public Property SCH_Faktura_Skladiste() As String
        Get
            Return _SCH_Faktura_Skladiste
        End Get
        Set(value As String)
            _SCH_Faktura_Skladiste = value
        End Set
    End Property


    Private _SCH_Faktura_Godina As Short

    Public Property SCH_Faktura_Godina As Short
        Get
            Return _SCH_Faktura_Godina
        End Get
        Set(value As Short)
            _SCH_Faktura_Godina = value
        End Set
    End Property

    Friend Function LoadJobByFazID(FazID As Integer) As String
        Dim errMsg As String = String.Empty
        ' A fresh client is made for every call, so only the global credentials and gFirmaGUID are
        ' shared between calls.
        Dim wsvc = New CloudRM.CloudRMClient
        wsvc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsvc.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsvc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Try
            ' errMsg is whatever string LoadJobByID returns. An exception is reported instead of
            ' thrown and leaves errMsg as String.Empty, the same value an empty reply gives.
            errMsg = wsvc.LoadJobByID(gFirmaGUID, FazID)
            wsvc.Close()
        Catch ex As Exception
            ' Abort is used rather than Close after a failure, because Close on a faulted channel
            ' can throw again, while Abort drops the channel at once.
            wsvc.Abort()
            ' The source label is the runtime type name plus the method name, for example
            ' classFaktureScheduler-LoadJobByFazID.
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString())
        End Try
        Return errMsg
    End Function

    Friend Function LoadJobByJobName(JobName As String) As String
        Dim errMsg As String = String.Empty
        Dim wsvc = New CloudRM.CloudRMClient
        wsvc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsvc.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsvc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Try
            errMsg = wsvc.LoadJobNameByName(gFirmaGUID, JobName)
            wsvc.Close()
        Catch ex As Exception
            wsvc.Abort()
            GlobalServiceMessage("classRM-LoadJobByJobName", ex.ToString())
        End Try
        Return errMsg
    End Function

    Friend Function SaveJob(job_id As Guid, FazID As Integer, enabled As Short, freq_type As Short, freq_interval As Short,
                            freq_subday_type As Short, freq_subday_interval As Short,
                            freq_relative_interval As Short, freq_recurrence_factor As Short, active_start_date As Long,
                            active_end_date As Long, active_start_time As Long, active_end_time As Long) As String
        Dim errMsg As String = String.Empty
        Dim wsvc = New CloudRM.CloudRMClient
        wsvc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsvc.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsvc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Try
            ' CShort runs inside the Try, so "12" becomes 12. A non-numeric SCH_Faktura_Skladiste
            ' such as "A1" throws InvalidCastException, which is reported, and SaveJob returns
            ' String.Empty without reaching the service.
            errMsg = wsvc.SaveJob(gFirmaGUID, job_id, FazID, SCH_Faktura_Broj, SCH_Faktura_Godina,
                                  CShort(SCH_Faktura_Skladiste), enabled, freq_type, freq_interval, freq_subday_type, freq_subday_interval,
                                  freq_relative_interval, freq_recurrence_factor, active_start_date, active_end_date, active_start_time,
                                  active_end_time)
            wsvc.Close()
        Catch ex As Exception
            wsvc.Abort()
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString())
        End Try
        Return errMsg
    End Function

    Friend Function Save(errMsg As String) As Boolean
        Return True
    End Function

    Friend Sub DeleteJobByFazID(fakturaID As Integer)
    End Sub

    Sub New()
    End Sub

    Friend Shared Function ListaScheduledFaktura() As DataTable
        Dim dt As New DataTable("SCH")
        Return dt
    End Function

End Class
