''' <summary>
''' Putni nalozi za putnicka vozila (CloudAlati kroz classPutniVozila): lista naloga, novi
''' (sljedeci broj iz GetNextBroj), snimanje polja izabranog naloga, brisanje i stampa
''' (ALPutniVozilaReport), kao PutniVozilaTeretniForm za teretna vozila.
''' </summary>
Public Class PutniVozilaForm

    ''' <summary>
    ''' This is set by Novi and cleared by PrikaziRed and by a successful Snimi. Focusing another
    ''' row after Novi therefore turns the next save into an edit of that row.
    ''' </summary>
    Private isNew As Boolean

    Private Sub PutniVozilaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateGrid()
        Dim ds As DataSet = classPutniVozila.PopulateGrid
        ' The grid is bound only when the service returns a table, otherwise the old source stays.
        If ds.Tables.Count > 0 Then GControl.DataSource = ds.Tables(0)
        ButtonsEnabled()
        PrikaziRed()
    End Sub

    Private Sub ButtonsEnabled()
        ' Delete and print follow the row count.
        Dim ima As Boolean = (GView.RowCount > 0)
        btnBrisi.Enabled = ima
        btnPrintaj.Enabled = ima
        ' Offline mode also switches off new and save, whatever the rows.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            btnNovi.Enabled = False
            btnSnimi.Enabled = False
            btnBrisi.Enabled = False
        End If
    End Sub

    Private Sub PrikaziRed()
        isNew = False
        Dim red As DataRow = GView.GetFocusedDataRow
        ' With nothing focused the editors are left as they were, but isNew is still cleared.
        If red Is Nothing Then Exit Sub
        txtPV_BROJ.Text = NullToPrazno(red("PV_BROJ"))
        dePV_DATUM.EditValue = red("PV_DATUM")
        txtPV_VOZAC.Text = NullToPrazno(red("PV_VOZAC"))
        txtPV_VOZAC2.Text = NullToPrazno(red("PV_VOZAC2"))
        txtPV_RELACIJA.Text = NullToPrazno(red("PV_RELACIJA"))
        txtPV_VOZILO.Text = NullToPrazno(red("PV_VOZILO"))
        txtPV_SJEDISTA.Text = NullToPrazno(red("PV_SJEDISTA"))
        txtPV_REGISTRACIJA.Text = NullToPrazno(red("PV_REGISTRACIJA"))
        ' The number is locked for an existing order because Brisi looks it up by number and date.
        txtPV_BROJ.Enabled = False
    End Sub

    Private Sub GView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        PrikaziRed()
    End Sub

    Friend Sub Novi()
        isNew = True
        ' The number field is cleared separately, because it is refilled from the service's next
        ' number below.
        For Each t As DevExpress.XtraEditors.TextEdit In {txtPV_VOZAC, txtPV_VOZAC2, txtPV_RELACIJA, txtPV_VOZILO, txtPV_SJEDISTA, txtPV_REGISTRACIJA}
            t.Text = ""
        Next
        dePV_DATUM.EditValue = Today
        txtPV_BROJ.Text = classPutniVozila.GetNextBroj
        txtPV_BROJ.Enabled = True
        txtPV_VOZAC.Focus()
    End Sub

    ''' <summary>Saves the fields as a new order or over the focused one; True when the service took it.</summary>
    Friend Function Snimi() As Boolean
        ' A vehicle order needs a number and a first driver. The second driver and the other
        ' fields may stay empty.
        If txtPV_BROJ.Text = "" OrElse txtPV_VOZAC.Text = "" Then
            WarningMessage(LR(176, -1) & vbNewLine & " - " & lblPV_BROJ.Text & vbNewLine & " - " & lblPV_VOZAC.Text)
            Return False
        End If
        ' A blank date becomes today, so the CDate calls below have a value.
        If dePV_DATUM.Text = "" Then dePV_DATUM.EditValue = Today

        Dim dt As DataTable = CType(GControl.DataSource, DataTable)
        Dim red As DataRow
        If isNew Then
            red = dt.NewRow
        Else
            red = GView.GetFocusedDataRow
            If red Is Nothing Then Return False
            ' Accepting first sets the row's baseline to its current values, and RejectChanges on
            ' failure returns to exactly those.
            red.AcceptChanges()
        End If
        ' The year column is written only if the table has one, taken from the entered date.
        If dt.Columns.Contains("PV_GODINA") Then red("PV_GODINA") = Year(CDate(dePV_DATUM.EditValue))
        red("PV_BROJ") = txtPV_BROJ.Text
        red("PV_DATUM") = CDate(dePV_DATUM.EditValue)
        red("PV_VOZAC") = txtPV_VOZAC.Text
        red("PV_VOZAC2") = txtPV_VOZAC2.Text
        red("PV_RELACIJA") = txtPV_RELACIJA.Text
        red("PV_VOZILO") = txtPV_VOZILO.Text
        red("PV_SJEDISTA") = txtPV_SJEDISTA.Text
        red("PV_REGISTRACIJA") = txtPV_REGISTRACIJA.Text

        ' A new row goes into the table first: the service gets a copy of the row, and a row
        ' that belongs to no table has nothing to copy.
        If isNew Then dt.Rows.Add(red)
        ' A non-empty string from the service means failure. The new row is removed, or the edit
        ' is rejected, and the editors keep the entered text.
        If classPutniVozila.Snimi(isNew, red) <> "" Then
            If isNew Then dt.Rows.Remove(red) Else red.RejectChanges()
            Return False
        End If
        ' Focusing the found row runs PrikaziRed through FocusedRowChanged. If no row matches, the
        ' handle is not a data row, and PrikaziRed only clears isNew.
        If isNew Then GView.FocusedRowHandle = GView.LocateByValue(0, colPV_BROJ, txtPV_BROJ.Text)
        ' With the row marked unchanged, the next failed save restores these saved values.
        red.AcceptChanges()
        isNew = False
        ' The first saved order enables delete and print when online.
        ButtonsEnabled()
        Return True
    End Function

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If Snimi() Then Sviraj("STAVKA")
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        ' The grid row is removed only after the service reports success with "". PrikaziRed then
        ' shows the row that takes focus.
        If classPutniVozila.Brisi(NullToPrazno(red("PV_BROJ")), CDate(red("PV_DATUM"))) = "" Then
            CType(GControl.DataSource, DataTable).Rows.Remove(red)
            ButtonsEnabled()
            PrikaziRed()
        End If
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        ' Only the order number is passed to the report.
        Dim myReport As DevExpress.XtraReports.UI.XtraReport = New ALPutniVozilaReport(NullToPrazno(red("PV_BROJ")))
        Dim myPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(myReport, False)
        myPrintTool.ShowRibbonPreview()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
