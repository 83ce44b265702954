' Loads the inventory counts of the warehouse kind in myVS from the CloudRM service when the form
' opens, then, on request, asks the same service for stock on the chosen date for the selected
' counts and shows it in a second grid that can be exported to Excel. Each call gets a new client
' from NoviKlijent, signed in as the global auto-login user. A network fault shows the web message
' and any other exception shows the service message, and the grid keeps its earlier data in both
' cases.
Imports System.ServiceModel

''' <summary>
''' Stanje po inventurama: lista inventura vrste skladista myVS (PopulateGridInventuraStanje), pa za
''' oznacene inventure stanje na dan (ReportInventuraStanje); izvoz u Excel.
''' </summary>
Public Class InventuraStanjeUpitna
    ''' <summary>
    ''' The caller sets this before the form loads, because Load passes it straight to
    ''' PopulateGridInventuraStanje; if it is never set, 0 is sent.
    ''' </summary>
    Friend myVS As Integer

    Private Sub InventuraStanjeUpitna_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Resursi()
        dtNaDan.DateTime = Now.Date
        PopulateInventure()
        SetHourGlass(False)
    End Sub

    Private Sub Resursi()
        btnIzlaz.Text = LR(15, 0)
        btnExport.Text = "Excel"
    End Sub

    Private Function NoviKlijent() As CloudRM.CloudRMClient
        Dim ws As New CloudRM.CloudRMClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Return ws
    End Function

    ''' <summary>Inventure vrste skladista myVS.</summary>
    Friend Sub PopulateInventure()
        Dim ds As DataSet = Nothing
        Try
            Dim ws As CloudRM.CloudRMClient = NoviKlijent()
            ds = ws.PopulateGridInventuraStanje(gFirmaGUID, myVS)
            ws.Close()
        Catch ex As System.Net.WebException
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            GlobalServiceMessage("PopulateGridInventuraStanje", ex.ToString)
            Exit Sub
        End Try
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then gcInventure.DataSource = ds.Tables(0)
    End Sub

    ''' <summary>Stanje na dan za oznacene inventure; prva oznacena daje pocetni datum i skladiste.</summary>
    Friend Sub PopulateStanje()
        Dim nizZag As New List(Of String)
        Dim prvi As DataRow = Nothing
        ' Selected handles come in selection order, and negative (group) handles are skipped.
        ' Example: selections -1, 3, 7 make row 3 the first row and send "id3,id7".
        For Each rh As Integer In gvInventure.GetSelectedRows()
            If rh < 0 Then Continue For
            Dim dr As DataRow = gvInventure.GetDataRow(rh)
            If prvi Is Nothing Then prvi = dr
            nizZag.Add(NullToPrazno(dr("RMZ_ID")))
        Next
        ' If no data row is selected, the user sees a warning and the service is not called.
        If prvi Is Nothing Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim sMessage As String = ""
        Dim ds As DataSet = Nothing
        SetHourGlass(True)
        Try
            Dim ws As CloudRM.CloudRMClient = NoviKlijent()
            ' The date and warehouse come only from the first selected count, and the ids of all
            ' selected counts go as one comma list.
            ds = ws.ReportInventuraStanje(gFirmaGUID, dtNaDan.DateTime.Date, String.Join(",", nizZag), CDate(prvi("RMZ_DATDOK")), CInt(prvi("RMZ_SKLADISTE")), sMessage)
            ws.Close()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("ReportInventuraStanje", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        ' A non-empty sMessage from the service is shown instead of the result, and the stock grid
        ' keeps its old rows.
        If sMessage <> "" Then
            WarningMessage(sMessage)
            Exit Sub
        End If
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            ' Old columns are cleared so the grid builds new ones from the returned table.
            gvStanje.Columns.Clear()
            gcStanje.DataSource = ds.Tables(0)
        End If
    End Sub

    Private Sub btnUcitaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUcitaj.Click
        PopulateStanje()
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        If gvStanje.RowCount = 0 Then Exit Sub
        Export_GV_Excel(gvStanje, "InventuraStanje")
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
