' Loads a warehouse's manual split table from the CloudRMServisi service into a grid for editing,
' then sends the edited copy to the CloudRMServisi3 transformation together with the chosen date
' and the price option. Both calls use the auto-login credentials and an endpoint from
' Get_BL_Service_URI, and each opens its own client. PopulateGrid runs on load and enables
' btnPokreni only when a table arrived. Pokreni returns the service's message, and
' btnPokreni_Click treats an empty one as success, so it then notifies the caller and closes.
Imports System.ServiceModel

''' <summary>
''' Transformacija robe u skladistu (OstaliForm, myVrsta 0): tabela za rucni rascjep skladista
''' (CloudRMServisi.Rascjep_PopulateGridManuelni) se popuni u gridu, a Pokreni je salje s datumom i
''' nacinom cijena servisu (CloudRMServisi3.Rascjep_Transformacija). Uspjeh se javlja pozivaocu
''' kroz TransformCallback, koji osvjezava svoje dokumente.
''' </summary>
Public Class TransformacijaForm

    Friend mySkladiste As Short = 0
    Friend myVS As VrsteSkladista
    Friend myVD As VrsteDokumenata
    Friend myVrsta As Short = 0
    ''' <summary>
    ''' Invoked with an empty string only after a run that returned no message.
    ''' </summary>
    Friend TransformCallback As SetNapomeneDelegat = Nothing

    Private Sub TransformacijaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        ' The date defaults to today.
        deNaDan.EditValue = FMDT(Now, DateFormat.ShortDate)
        lblSkladiste.Text = CStr(mySkladiste)
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    ''' <summary>Loads the table of the warehouse that the transformation is entered in.</summary>
    Friend Function PopulateGrid() As DataTable
        Dim ws As New CloudRMServisi.CloudRMServisiClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Dim ds As DataSet = Nothing
        Dim dt As DataTable = Nothing
        Try
            ' The service fills ds through the ByRef argument. A warning from it is shown, yet a
            ' returned table is still loaded.
            Dim odgovor As String = ws.Rascjep_PopulateGridManuelni(gFirmaGUID, mySkladiste, ds)
            ws.Close()
            If Not String.IsNullOrWhiteSpace(odgovor) Then WarningMessage(odgovor)
            ' Only the first table of the returned set is used.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then dt = ds.Tables(0)
        Catch ex As Exception
            ' Abort is used instead of Close, because Close on a faulted WCF channel throws again.
            ws.Abort()
            GlobalServiceMessage("TransformacijaForm-PopulateGrid", ex.ToString)
        End Try
        GControl.DataSource = dt
        ' With no table, Pokreni cannot be clicked.
        btnPokreni.Enabled = (dt IsNot Nothing)
        Return dt
    End Function

    ''' <summary>Sends the grid's table to the transformation; returns the service's message ("" on success).</summary>
    Friend Function Pokreni(ByVal NaDan As Date, ByVal poNCCjenovnik As Boolean) As String
        ' Without a loaded table nothing is sent and an empty message is returned.
        Dim dt As DataTable = TryCast(GControl.DataSource, DataTable)
        If dt Is Nothing Then Return ""
        ' Commits a cell still being edited in the grid to the table before it is copied.
        Me.Validate()
        Dim ds As New DataSet("DS")
        ' A DataTable can belong to only one DataSet, and this one already belongs to the set the
        ' service filled, so a copy is added.
        ds.Tables.Add(dt.Copy)
        Dim ws As New CloudRMServisi3.CloudRMServisi3Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Dim poruka As String = ""
        Try
            poruka = NullToPrazno(ws.Rascjep_Transformacija(gFirmaGUID, mySkladiste, CShort(myVD), ds, NaDan, poNCCjenovnik))
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("TransformacijaForm-Pokreni", ex.ToString)
            ' The exception text is returned as the message, so btnPokreni_Click shows it and the
            ' form stays open.
            Return ex.Message
        End Try
        Return poruka
    End Function

    Private Sub btnPokreni_Click(sender As Object, e As EventArgs) Handles btnPokreni.Click
        ' An empty date stops the run before any call is made.
        If deNaDan.Text = "" Then Exit Sub
        SetHourGlass(True)
        Dim poruka As String = Pokreni(CDate(deNaDan.EditValue), cePoNCCjenovniku.Checked)
        SetHourGlass(False)
        ' A nonempty message keeps the form open so the input can be corrected and run again.
        If poruka <> "" Then
            WarningMessage(poruka)
            Exit Sub
        End If
        Sviraj("SNIMI")
        If TransformCallback IsNot Nothing Then TransformCallback.Invoke("")
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
