''' <summary>
''' Background work for the revers form's headers: saves one header held in a classRMRevZag
''' through CloudRMSCH and reads the header grid, reporting each result to ReversiForm
''' (SnimiZagEnd, PopulateGridZagPrekoKlaseCallBack) on the form's thread.
''' </summary>
Public Class classRMRevSnimiZagAsync
    Implements IDisposable

    Private Delegate Sub CallClientSync(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
    Private Delegate Sub CallClientPopulate(ByVal myDT As DataTable, ByVal msg As String)

    Private _clientApp As ReversiForm
    Private _IsNew As Boolean
    Private _instancaKlase As classRMRevZag

    ''' <summary>The header's id before the save, by which the form finds its grid row.</summary>
    Friend oldID As Integer

    ''' <summary>For PopulateGridZaglavlja; PosebnaAkcija is the caller's label ("Zag").</summary>
    Sub New(ByVal _Forma As DevExpress.XtraEditors.XtraForm, ByVal ImeForme As String, ByVal PosebnaAkcija As String)
        _clientApp = CType(_Forma, ReversiForm)
    End Sub

    ''' <summary>For SnimiZag: the header to save, new or changed.</summary>
    Sub New(ByVal _Forma As DevExpress.XtraEditors.XtraForm, ByVal isNew As Boolean, ByVal Klasa As classRMRevZag, ByVal ImeForme As String)
        _clientApp = CType(_Forma, ReversiForm)
        _IsNew = isNew
        _instancaKlase = Klasa
    End Sub

    ''' <summary>
    ''' Copies the header into the service's data contract (same property names) and saves it; the
    ''' form gets the old id, the id the service gave and its message.
    ''' </summary>
    Friend Sub SnimiZag()
        Dim newID As Integer = 0
        Dim poruka As String = String.Empty
        Dim client As New CloudRMSCH.CloudRMSCHClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMSCH"))
        Try
            Dim ugovor As New CloudRMSCH.classRMRevZag
            For Each p As System.Reflection.PropertyInfo In GetType(CloudRMSCH.classRMRevZag).GetProperties()
                Dim izvor As System.Reflection.PropertyInfo = GetType(classRMRevZag).GetProperty(p.Name)
                If izvor IsNot Nothing AndAlso p.CanWrite Then p.SetValue(ugovor, izvor.GetValue(_instancaKlase, Nothing), Nothing)
            Next
            Dim odgovor As CloudRMSCH.SCHSnimiResponse = client.SaveRevZag(New CloudRMSCH.RMRevZagReq(gFirmaGUID, _IsNew, ugovor))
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

    ''' <summary>Reads the header grid (see classRMRevZag.PopulateGridZaglavlja) and hands it to the form.</summary>
    Friend Sub PopulateGridZaglavlja(ByVal Konto As String, ByVal VD As Short, ByVal Vrsta As Short, ByVal Mjesec As Short, ByVal Godina As Short)
        Dim dt As DataTable = classRMRevZag.PopulateGridZaglavlja(Konto, VD, Vrsta, Mjesec, Godina)
        _clientApp.PopulateGridZagPrekoKlaseCallBack(dt, "")
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            _instancaKlase = Nothing
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
