' Copies nivelacija MyZagID from warehouse MySkladID to other warehouses of the same kind, under a
' chosen date. Load lists the eligible warehouses. On copy, SkladistaDS packs the selected ids
' into a dataset, and Kopiraj sends it to Nivelacija_Copy on CloudRMServisi7. Any text the service
' returns is shown as a warning, and the form closes only when the reply is empty. The caller sets
' the Friend fields before showing the form.
Imports System.ServiceModel

''' <summary>
''' Kopiranje nivelacije MyZagID (skladiste MySkladID) na oznacena skladista iste vrste, s novim datumom
''' (Nivelacija_Copy).
''' </summary>
Public Class NivelacijaCopyForm
    Friend MyZagID As Integer
    Friend MyDatum As Date
    Friend MySkladID As Short
    Friend myVS As VrsteSkladista

    Private Sub NivelacijaCopyForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        ' Date.MinValue means the caller left the date unset, so today's date is used.
        dtDatum.DateTime = If(MyDatum = Date.MinValue, Now.Date, MyDatum)
        Dim dv As DataView = classSklad.PopulateGridSklad(True, myVS)
        ' Keeps any existing filter and adds the exclusion with AND. For example, "X = 1" becomes
        ' "X = 1 AND SKL_ID <> 3", and an empty filter becomes just "SKL_ID <> 3".
        dv.RowFilter = If(dv.RowFilter = "", "", dv.RowFilter & " AND ") & "SKL_ID <> " & MySkladID
        gcSkladista.DataSource = dv
    End Sub

    ''' <summary>Oznacena skladista u tabeli Skladista (SKL_ID).</summary>
    Friend Function SkladistaDS() As DataSet
        Dim ds As New DataSet
        Dim dt As DataTable = ds.Tables.Add("Skladista")
        dt.Columns.Add("SKL_ID", GetType(Integer))
        For Each rh As Integer In gvSkladista.GetSelectedRows()
            ' Negative handles are not data rows, so they are skipped.
            If rh >= 0 Then dt.Rows.Add(CInt(gvSkladista.GetDataRow(rh)("SKL_ID")))
        Next
        Return ds
    End Function

    Friend Function Kopiraj(ByVal ds As DataSet) As String
        Dim ws As New CloudRMServisi7.CloudRMServisi7Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))
        ' The time part of the date is dropped, and the warehouse kind is sent as an Integer.
        Dim sMess As String = ws.Nivelacija_Copy(gFirmaGUID, MyZagID, dtDatum.DateTime.Date, MySkladID, CInt(myVS), ds)
        ws.Close()
        Return NullToPrazno(sMess)
    End Function

    Private Sub btnKopiraj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKopiraj.Click
        Dim ds As DataSet = SkladistaDS()
        ' An empty selection shows a warning and makes no call.
        If ds.Tables(0).Rows.Count = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        Dim sMess As String
        ' Every exit path below resets the hourglass before showing a message, so the cursor never
        ' stays busy.
        SetHourGlass(True)
        Try
            sMess = Kopiraj(ds)
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("Nivelacija_Copy", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        ' A non-empty reply keeps the form open so the user can change the selection or the date.
        If sMess <> "" Then
            WarningMessage(sMess)
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        ' Closes without copying anything.
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
