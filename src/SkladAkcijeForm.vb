' mySkladiste must be set before the form is shown, because Load fills the grid right away.
' PopulateGrid downloads a compressed DataSet, keeps its first table in dtAkcije and trims it to
' this warehouse. The grid then edits dtAkcije directly, and each row's DataRowState decides
' whether it is saved. Refresh uses the CloudRefreshByte service, while save and delete use the
' CloudArtikli client from Klijent.
Imports System.IO
Imports System.ServiceModel

''' <summary>
''' Akcije (akcijski kuponi) skladista mySkladiste: lista iz Refresh_SkladAkcije (prva kolona je ID akcije,
''' kolona skladista ogranicava listu na ovo skladiste), unos i izmjena kroz Snimi_SkladAkcija, brisanje
''' kroz Brisi_SkladAkcija.
''' </summary>
Public Class SkladAkcijeForm
    Friend mySkladiste As Integer

    ''' <summary>
    ''' Stays Nothing until the first successful load; btnNovi and btnSnimi do nothing while it is
    ''' Nothing.
    ''' </summary>
    Friend dtAkcije As DataTable
    ''' <summary>
    ''' When no column name contains SKLAD this stays empty, which turns off both the warehouse
    ''' filter and the prefill in btnNovi.
    ''' </summary>
    Private kolonaSkladista As String = ""

    Private Sub SkladAkcijeForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        PopulateGrid()
    End Sub

    Private Function Klijent() As CloudArtikli.CloudArtikliClient
        Dim ws As New CloudArtikli.CloudArtikliClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Return ws
    End Function

    ''' <summary>Akcije ovog skladista.</summary>
    Friend Sub PopulateGrid()
        Dim sMessage As String = ""
        Dim podaci As Byte() = Nothing
        Try
            Dim ws As New CloudRefreshByte.CloudRefreshByteClient
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
            podaci = ws.Refresh_SkladAkcije(gFirmaGUID, sMessage)
            ws.Close()
        Catch ex As System.Net.WebException
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            GlobalServiceMessage("Refresh_SkladAkcije", ex.ToString)
            Exit Sub
        End Try
        If NullToPrazno(sMessage) <> "" Then
            WarningMessage(sMessage)
            Exit Sub
        End If
        If podaci Is Nothing Then Exit Sub
        ' UnZip_MS_HDD unpacks the downloaded bytes; every early exit above leaves dtAkcije and
        ' the grid unchanged.
        Dim ds As DataSet = UnZip_MS_HDD(New MemoryStream(podaci))
        If ds.Tables.Count = 0 Then Exit Sub
        dtAkcije = ds.Tables(0)
        kolonaSkladista = ""
        For Each col As DataColumn In dtAkcije.Columns
            If col.ColumnName.ToUpper.Contains("SKLAD") Then
                kolonaSkladista = col.ColumnName
                Exit For
            End If
        Next
        If kolonaSkladista <> "" Then
            ' Values are compared as text, and rows are removed from the end so that RemoveAt does
            ' not shift indices still to be checked. With mySkladiste 3, a row holding 3 stays,
            ' while a row holding 5 or null (read as empty) is removed.
            For i As Integer = dtAkcije.Rows.Count - 1 To 0 Step -1
                If NullToPrazno(dtAkcije.Rows(i)(kolonaSkladista)) <> CStr(mySkladiste) Then dtAkcije.Rows.RemoveAt(i)
            Next
            ' AcceptChanges marks the kept rows Unchanged, so Snimi does not send them as added or
            ' modified.
            dtAkcije.AcceptChanges()
        End If
        ' Clearing the columns lets the grid rebuild them from the new table's schema.
        gvAkcije.Columns.Clear()
        gcAkcije.DataSource = dtAkcije
    End Sub

    ''' <summary>Snima nove i izmijenjene redove; vraca broj snimljenih.</summary>
    Friend Function Snimi() As Integer
        Dim broj As Integer = 0
        Dim ws As CloudArtikli.CloudArtikliClient = Klijent()
        For Each dr As DataRow In dtAkcije.Rows
            If dr.RowState <> DataRowState.Added AndAlso dr.RowState <> DataRowState.Modified Then Continue For
            Dim isNew As Boolean = (dr.RowState = DataRowState.Added)
            Dim dss As New DataSet
            ' Clone copies only the schema, so each call carries a one-row table, and ImportRow
            ' keeps the row's Added or Modified state.
            Dim red As DataTable = dtAkcije.Clone
            red.ImportRow(dr)
            dss.Tables.Add(red)
            Dim sMsg As String = ""
            Dim id As Integer = ws.Snimi_SkladAkcija(gFirmaGUID, isNew, dss, sMsg)
            If NullToPrazno(sMsg) <> "" Then
                WarningMessage(sMsg)
                Continue For
            End If
            ' The first column holds the ID, so a new row for which the service returns 17 gets 17
            ' there.
            If isNew AndAlso id > 0 Then dr(0) = id
            broj += 1
        Next
        ws.Close()
        ' AcceptChanges clears every row state, so the next save sends only later edits.
        dtAkcije.AcceptChanges()
        Return broj
    End Function

    Private Sub btnNovi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNovi.Click
        If dtAkcije Is Nothing Then Exit Sub
        Dim dr As DataRow = dtAkcije.NewRow
        ' Prefilling the warehouse lets the new row pass the filter on the next refresh.
        If kolonaSkladista <> "" Then dr(kolonaSkladista) = mySkladiste
        dtAkcije.Rows.Add(dr)
        gvAkcije.FocusedRowHandle = gvAkcije.RowCount - 1
    End Sub

    Private Sub btnSnimi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSnimi.Click
        If dtAkcije Is Nothing Then Exit Sub
        SetHourGlass(True)
        Try
            Snimi()
        Catch ex As Exception
            GlobalServiceMessage("Snimi_SkladAkcija", ex.ToString)
        End Try
        SetHourGlass(False)
    End Sub

    Private Sub btnBrisi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrisi.Click
        Dim dr As DataRow = gvAkcije.GetFocusedDataRow()
        If dr Is Nothing Then Exit Sub
        ' A row that was never saved exists only locally, so it is dropped without confirmation or
        ' a service call.
        If dr.RowState = DataRowState.Added Then
            dr.Delete()
            Exit Sub
        End If
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(dr(0)), "", LR(21, -1), False)
        ' Only an explicit YES continues.
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        Try
            Dim ws As CloudArtikli.CloudArtikliClient = Klijent()
            Dim sMess As String = ws.Brisi_SkladAkcija(gFirmaGUID, CInt(dr(0)))
            ws.Close()
            If NullToPrazno(sMess) <> "" Then
                WarningMessage(sMess)
                Exit Sub
            End If
        Catch ex As Exception
            GlobalServiceMessage("Brisi_SkladAkcija", ex.ToString)
            Exit Sub
        End Try
        ' The row is removed locally only after the service returns no message; Delete followed by
        ' AcceptChanges removes it from dtAkcije entirely.
        dr.Delete()
        dtAkcije.AcceptChanges()
    End Sub

    Private Sub btnOsvjezi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
