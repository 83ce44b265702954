' Loads item stock cards for a date range and the selected warehouses from CloudRM as a byte
' payload, decodes it into a DataSet, and binds its first table to a grid that can be grouped by
' column, with Excel export. On load the range runs from January 1 of the current year to today,
' and the warehouses for myVS are listed and all selected, so the first load covers every listed
' warehouse. PopulateGrid collects the selected warehouse IDs, calls the service, and reads the
' bytes as a zip or as plain XML, depending on isZip.
Imports System.ServiceModel
Imports System.IO

''' <summary>
''' Kartice robe za period i izabrana skladista (Report_KarticeRM_Byte), prikazane u gridu koji se grupise
''' po kolonama; izvoz u Excel. myVS bira vrstu skladista (0 za financijsko upravljanje, myFU).
''' </summary>
Public Class KarticeRobnoPivot
    Friend myPosiljalac As Integer
    Friend myVS As VrsteSkladista
    Friend myFU As Boolean = False

    Private Sub KarticeRobnoPivot_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Resursi()
        dtOdDat.DateTime = New Date(Now.Year, 1, 1)
        dtDoDat.DateTime = Now.Date
        gcSkladista.DataSource = classSklad.PopulateGridSklad(True, myVS)
        gvSkladista.SelectAll()
        gvKartice.OptionsView.ShowGroupPanel = True
        SetHourGlass(False)
    End Sub

    Private Sub Resursi()
        lblOdDat.Text = LR(608)
        lblDoDat.Text = LR(609)
        btnIzlaz.Text = LR(15, 0)
        btnExport.Text = "Excel"
    End Sub

    ''' <summary>Ucitava kartice za sifre iz txtSifre (prazno: sve) i oznacena skladista.</summary>
    Friend Sub PopulateGrid()
        Dim nizSkladista As New List(Of String)
        ' GetSelectedRows can return negative handles for group rows; only data rows (handle >= 0)
        ' add an SKL_ID.
        For Each rh As Integer In gvSkladista.GetSelectedRows()
            If rh >= 0 Then nizSkladista.Add(NullToPrazno(gvSkladista.GetDataRow(rh)("SKL_ID")))
        Next
        If nizSkladista.Count = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim sMessage As String = ""
        Dim isZip As Boolean = False
        Dim podaci As Byte() = Nothing
        SetHourGlass(True)
        Try
            Dim ws As New CloudRM.CloudRMClient
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
            ' Warehouse IDs go as one comma-joined string, so selected IDs 1, 3 and 7 become
            ' "1,3,7". An empty txtSifre is sent as "", and both dates are cut to the day. The
            ' service fills isZip and sMessage.
            podaci = ws.Report_KarticeRM_Byte(gFirmaGUID, txtSifre.Text.Trim, String.Join(",", nizSkladista), dtOdDat.DateTime.Date, dtDoDat.DateTime.Date, chkDnevna.Checked, gLanguage, isZip, sMessage)
            ws.Close()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("Report_KarticeRM_Byte", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        If sMessage <> "" Then
            WarningMessage(sMessage)
            Exit Sub
        End If
        If podaci Is Nothing Then Exit Sub

        Dim ds As New DataSet
        Using ms As New MemoryStream(podaci)
            ' isZip selects the decoder: a compressed payload goes through UnZip_MS_HDD, otherwise
            ' the bytes are read as DataSet XML.
            If isZip Then ds = UnZip_MS_HDD(ms) Else ds.ReadXml(ms)
        End Using
        If ds.Tables.Count > 0 Then
            ' Clearing the columns makes the grid build them from the new table instead of keeping
            ' the columns of an earlier load.
            gvKartice.Columns.Clear()
            gcKartice.DataSource = ds.Tables(0)
        End If
    End Sub

    Private Sub btnUcitaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUcitaj.Click
        ' The full DateTime values are compared, so equal dates pass.
        If dtOdDat.DateTime > dtDoDat.DateTime Then
            WarningMessage(LR(608) & " > " & LR(609))
            Exit Sub
        End If
        PopulateGrid()
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        If gvKartice.RowCount = 0 Then Exit Sub
        Export_GV_Excel(gvKartice, "KarticeRobno")
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
