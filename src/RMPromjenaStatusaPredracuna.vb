' Lets the user set one delivery status on the pre-invoices selected in a grid bound to the
' caller's table DTPred. Load fills the status list and binds DTPred, so the caller must assign
' DTPred before the form loads. The button passes the chosen index to Promijeni, which calls the
' service once per selected row. It writes the new status back into the row, so the caller sees
' the change without reloading.
Imports System.ServiceModel

''' <summary>
''' Promjena statusa isporuke oznacenih predracuna (PromjeniStatusPredracuna); DTPred je tabela zaglavlja
''' pozivaoca, u kojoj se promijenjeni status (RMZ_ISPORUKA_STATUS) odmah vidi.
''' </summary>
Public Class RMPromjenaStatusaPredracuna
    Friend DTPred As DataTable

    Private Sub RMPromjenaStatusaPredracuna_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        cboStatus.Properties.Items.Clear()
        cboStatus.Properties.Items.Add("0." & LR(1152, -1))
        cboStatus.Properties.Items.Add("1." & LR(1153, -1))
        cboStatus.Properties.Items.Add("2." & LR(1154, -1))
        cboStatus.Properties.Items.Add("3." & LR(2343, -1))
        cboStatus.Properties.Items.Add("4." & LR(1155, -1))
        ' The item index is the status code that is sent, so the list order must match the codes 0
        ' to 4.
        cboStatus.SelectedIndex = 0
        gcPredracuni.DataSource = DTPred
    End Sub

    ''' <summary>Postavlja status svim oznacenim predracunima; vraca broj promijenjenih.</summary>
    Friend Function Promijeni(ByVal status As Integer) As Integer
        Dim broj As Integer = 0
        Dim ws As New CloudRMServisi7.CloudRMServisi7Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))
        For Each rh As Integer In gvPredracuni.GetSelectedRows()
            ' Negative handles are grid group rows, not data rows.
            If rh < 0 Then Continue For
            Dim dr As DataRow = gvPredracuni.GetDataRow(rh)
            Dim sMess As String = ws.PromjeniStatusPredracuna(gFirmaGUID, CInt(dr("RMZ_ID")), status)
            ' A non-empty reply means this row failed. It is warned about and skipped, so it keeps
            ' its old status and is not counted.
            If Not String.IsNullOrEmpty(sMess) Then
                WarningMessage(sMess)
                Continue For
            End If
            If dr.Table.Columns.Contains("RMZ_ISPORUKA_STATUS") Then dr("RMZ_ISPORUKA_STATUS") = status
            broj += 1
        Next
        ws.Close()
        Return broj
    End Function

    Private Sub btnPromijeni_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPromijeni.Click
        ' With nothing selected, the form stays open after the warning.
        If gvPredracuni.SelectedRowsCount = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        SetHourGlass(True)
        Try
            ' The count is not used here, and the form closes after the attempt whether or not any
            ' row changed.
            Promijeni(cboStatus.SelectedIndex)
        Catch ex As System.Net.WebException
            GlobalWebServiceMessage()
        Catch ex As Exception
            GlobalServiceMessage("PromjeniStatusPredracuna", ex.ToString)
        End Try
        SetHourGlass(False)
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
