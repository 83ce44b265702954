''' <summary>
''' Putni nalozi (CloudAlati kroz classPutniNalozi): lista naloga, novi (sljedeci broj iz
''' GetNextBroj), snimanje polja izabranog naloga, brisanje i stampa (ALPutniNaloziReport), kao
''' PutniVozilaTeretniForm za teretna vozila.
''' </summary>
Public Class PutniNaloziForm

    ''' <summary>
    ''' This is True only between Novi and a successful Snimi. PrikaziRed clears it, so focusing any
    ''' row or reloading the grid leaves new mode, and the next save then writes over the focused
    ''' order.
    ''' </summary>
    Private isNew As Boolean

    Private Sub PutniNaloziForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateGrid()
        Dim ds As DataSet = classPutniNalozi.PopulateGrid
        ' Only the first table is bound. With no tables the grid keeps its previous source, and
        ' the buttons and editors then follow whichever row is focused.
        If ds.Tables.Count > 0 Then GControl.DataSource = ds.Tables(0)
        ButtonsEnabled()
        PrikaziRed()
    End Sub

    Private Sub ButtonsEnabled()
        ' Delete and print need at least one row.
        Dim ima As Boolean = (GView.RowCount > 0)
        btnBrisi.Enabled = ima
        btnPrintaj.Enabled = ima
        ' When offline, new, save and delete are switched off whatever the row count.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            btnNovi.Enabled = False
            btnSnimi.Enabled = False
            btnBrisi.Enabled = False
        End If
    End Sub

    Private Sub PrikaziRed()
        isNew = False
        Dim red As DataRow = GView.GetFocusedDataRow
        ' With no focused row the editors keep their last values, and only isNew is reset.
        If red Is Nothing Then Exit Sub
        txtPN_BROJ.Text = NullToPrazno(red("PN_BROJ"))
        dePN_DATUM.EditValue = red("PN_DATUM")
        txtPN_VOZAC.Text = NullToPrazno(red("PN_VOZAC"))
        txtPN_ZVANJE.Text = NullToPrazno(red("PN_ZVANJE"))
        txtPN_RADI.Text = NullToPrazno(red("PN_RADI"))
        txtPN_U.Text = NullToPrazno(red("PN_U"))
        txtPN_PRAVAC.Text = NullToPrazno(red("PN_PRAVAC"))
        txtPN_UMJESTO.Text = NullToPrazno(red("PN_UMJESTO"))
        txtPN_TRAJANJE.Text = NullToPrazno(red("PN_TRAJANJE"))
        txtPN_AKONTACIJA.Text = NullToPrazno(red("PN_AKONTACIJA"))
        txtPN_TROSKOVI.Text = NullToPrazno(red("PN_TROSKOVI"))
        ' The number of an existing order is locked because Brisi identifies the order by it.
        txtPN_BROJ.Enabled = False
    End Sub

    Private Sub GView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        PrikaziRed()
    End Sub

    Friend Sub Novi()
        isNew = True
        ' The editors are cleared, the date becomes today, and the number comes from the service
        ' and stays editable for a new order.
        For Each t As DevExpress.XtraEditors.TextEdit In {txtPN_VOZAC, txtPN_ZVANJE, txtPN_RADI, txtPN_U, txtPN_PRAVAC, txtPN_UMJESTO, txtPN_TRAJANJE, txtPN_AKONTACIJA, txtPN_TROSKOVI}
            t.Text = ""
        Next
        dePN_DATUM.EditValue = Today
        txtPN_BROJ.Text = classPutniNalozi.GetNextBroj
        txtPN_BROJ.Enabled = True
        txtPN_VOZAC.Focus()
    End Sub

    ''' <summary>Saves the fields as a new order or over the focused one; True when the service took it.</summary>
    Friend Function Snimi() As Boolean
        ' Number and driver are required. The warning names both fields, whichever one is empty.
        If txtPN_BROJ.Text = "" OrElse txtPN_VOZAC.Text = "" Then
            WarningMessage(LR(176, -1) & vbNewLine & " - " & lblPN_BROJ.Text & vbNewLine & " - " & lblPN_VOZAC.Text)
            Return False
        End If
        ' An empty date falls back to today before it is converted with CDate below.
        If dePN_DATUM.Text = "" Then dePN_DATUM.EditValue = Today

        Dim dt As DataTable = CType(GControl.DataSource, DataTable)
        Dim red As DataRow
        If isNew Then
            red = dt.NewRow
        Else
            red = GView.GetFocusedDataRow
            If red Is Nothing Then Return False
            ' AcceptChanges before the fields are written means a later RejectChanges restores the
            ' row as it was just before this save.
            red.AcceptChanges()
        End If
        ' The year column is filled only when the table has one, from the year part of the entered
        ' date.
        If dt.Columns.Contains("PN_GODINA") Then red("PN_GODINA") = Year(CDate(dePN_DATUM.EditValue))
        red("PN_BROJ") = txtPN_BROJ.Text
        red("PN_DATUM") = CDate(dePN_DATUM.EditValue)
        red("PN_VOZAC") = txtPN_VOZAC.Text
        red("PN_ZVANJE") = txtPN_ZVANJE.Text
        red("PN_RADI") = txtPN_RADI.Text
        red("PN_U") = txtPN_U.Text
        red("PN_PRAVAC") = txtPN_PRAVAC.Text
        red("PN_UMJESTO") = txtPN_UMJESTO.Text
        red("PN_TRAJANJE") = txtPN_TRAJANJE.Text
        red("PN_AKONTACIJA") = txtPN_AKONTACIJA.Text
        red("PN_TROSKOVI") = txtPN_TROSKOVI.Text

        ' A new row goes into the table first: the service gets a copy of the row, and a row
        ' that belongs to no table has nothing to copy.
        If isNew Then dt.Rows.Add(red)
        ' Any non-empty reply from the service counts as failure. A new row is taken out of the
        ' table again, an edited row is rolled back, and False returns without a message here.
        If classPutniNalozi.Snimi(isNew, red) <> "" Then
            If isNew Then dt.Rows.Remove(red) Else red.RejectChanges()
            Return False
        End If
        ' The new row is found as the first row, from handle 0, whose number equals the entered
        ' one. Focusing it raises FocusedRowChanged, so PrikaziRed reloads the editors and locks
        ' the number.
        If isNew Then GView.FocusedRowHandle = GView.LocateByValue(0, colPN_BROJ, txtPN_BROJ.Text)
        ' The saved row is marked unchanged, so a later failed edit rolls back no further than
        ' this save.
        red.AcceptChanges()
        isNew = False
        ButtonsEnabled()
        Return True
    End Function

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        ' The sound plays only when the save succeeded.
        If Snimi() Then Sviraj("STAVKA")
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        ' The order is identified by number and date. Its row leaves the grid only when the
        ' service returns "", and then the buttons and editors follow the newly focused row.
        If classPutniNalozi.Brisi(NullToPrazno(red("PN_BROJ")), CDate(red("PN_DATUM"))) = "" Then
            CType(GControl.DataSource, DataTable).Rows.Remove(red)
            ButtonsEnabled()
            PrikaziRed()
        End If
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        ' The report receives only the order number.
        Dim myReport As DevExpress.XtraReports.UI.XtraReport = New ALPutniNaloziReport(NullToPrazno(red("PN_BROJ")))
        Dim myPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
        myPrintTool.ShowRibbonPreview()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
