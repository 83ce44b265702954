''' <summary>
''' Stavke prijenosnice iz istorije vozila: dijelovi ugradjeni u vozilo s brojem sasije
''' (CloudServisiVozila.SpisakUgradjenihDijelovaIzIstorije; vozilo se moze izabrati u SVVozila).
''' Oznacene stavke Prenesi vraca PrijenosniceForm kroz SifreCallBack.
''' </summary>
Public Class PrijenosnicaOdIstorijeVozila

    ''' <summary>
    ''' Receives the ticked rows when Prenesi is pressed. If it is Nothing, the form still closes
    ''' with DialogResult OK.
    ''' </summary>
    Friend SifreCallBack As KnjizenjeDelegat = Nothing

    ''' <summary>The local tick column of the grid; it is not sent back.</summary>
    Private Const colIzbor As String = "IZABERI"

    Private Sub PrijenosnicaOdIstorijeVozila_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        ' Stays disabled until Prikazi loads at least one row.
        btnPrenesi.Enabled = False
        SetHourGlass(False)
    End Sub

    ''' <summary>Loads the parts of the vehicle with chassis number BrojSasije, each with an unticked tick box.</summary>
    Friend Function Prikazi(ByVal BrojSasije As String) As DataTable
        Dim ws As New CloudServisiVozila.CloudServisiVozilaClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))
        Dim dt As DataTable = Nothing
        Try
            ' On a service error or an empty answer, dt stays Nothing, so the grid is cleared and
            ' Prenesi is disabled.
            Dim ds As DataSet = ws.SpisakUgradjenihDijelovaIzIstorije(gFirmaGUID, BrojSasije)
            ws.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then dt = ds.Tables(0)
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("PrijenosnicaOdIstorijeVozila-Prikazi", ex.ToString)
        End Try
        ' The tick column is added only once, placed first, with every row set to False.
        ' AcceptChanges then keeps these values from marking the rows as modified.
        If dt IsNot Nothing AndAlso Not dt.Columns.Contains(colIzbor) Then
            Dim c As DataColumn = dt.Columns.Add(colIzbor, GetType(Boolean))
            c.DefaultValue = False
            c.SetOrdinal(0)
            For Each r As DataRow In dt.Rows
                r(colIzbor) = False
            Next
            dt.AcceptChanges()
        End If
        GControl.DataSource = dt
        btnPrenesi.Enabled = (dt IsNot Nothing AndAlso dt.Rows.Count > 0)
        Return dt
    End Function

    ''' <summary>The ticked rows, without the tick column, as the caller's service call takes them.</summary>
    Friend Function Izabrane() As DataTable
        Dim dt As DataTable = TryCast(GControl.DataSource, DataTable)
        If dt Is Nothing Then Return Nothing
        ' Validate is called before reading, so a tick still held in the grid's editor can reach
        ' its row.
        Me.Validate()
        ' Clone copies only the columns, so rez receives just the ticked rows, and deleted rows
        ' are skipped.
        Dim rez As DataTable = dt.Clone
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted AndAlso CBool(NullToNula(r(colIzbor))) Then rez.ImportRow(r)
        Next
        ' The tick column is dropped after copying, so the caller sees only the service's columns.
        rez.Columns.Remove(colIzbor)
        rez.AcceptChanges()
        Return rez
    End Function

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        ' A blank chassis number does nothing and leaves the current list in place.
        If txtSasija.Text.Trim = "" Then Exit Sub
        SetHourGlass(True)
        Prikazi(txtSasija.Text.Trim)
        SetHourGlass(False)
    End Sub

    Private Sub btnVozilo_Click(sender As Object, e As EventArgs) Handles btnVozilo.Click
        Dim fVozila As New SVVozila
        fVozila.SetVoziloCallBack = AddressOf VoziloCallBack
        fVozila.ShowDialog(Me)
        fVozila.Close()
    End Sub

    Private Sub VoziloCallBack(ByVal AutoID As String)
        ' The chosen vehicle's record is reloaded to read its chassis number, so AutoID must
        ' convert to an integer. With no record, the search is left unchanged.
        Dim ds As DataSet = classServisiVozila.Vozila_Load(CInt(AutoID))
        If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then Exit Sub
        txtSasija.Text = NullToPrazno(ds.Tables(0).Rows(0)("AUT_SASIJA"))
        ' Runs the same load as the Prikazi button, including its blank check and wait cursor.
        btnPrikazi.PerformClick()
    End Sub

    Private Sub btnSve_Click(sender As Object, e As EventArgs) Handles btnSve.Click
        Dim dt As DataTable = TryCast(GControl.DataSource, DataTable)
        If dt Is Nothing Then Exit Sub
        ' Walks the table, not the grid view, so it also ticks rows that a grid filter hides.
        For Each r As DataRow In dt.Rows
            r(colIzbor) = True
        Next
    End Sub

    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        Dim stavke As DataTable = Izabrane()
        ' With nothing ticked, the form stays open and the callback is not called.
        If stavke Is Nothing OrElse stavke.Rows.Count = 0 Then Exit Sub
        If SifreCallBack IsNot Nothing Then SifreCallBack.Invoke(stavke)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
