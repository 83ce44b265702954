' Manages saved general ledger report definitions. Focusing a list row loads that report's
' definition into an editable grid, which can then be saved under a name, deleted, exported to a
' file or printed for a date range. dsDefinicija holds the definition being edited and is shared
' by loading, the New button and saving. The grid is bound to its first table, so edits typed in
' the grid change dsDefinicija itself. Every service call uses a fresh CloudGK client and reports
' failures through GlobalServiceMessage.
Imports System.ServiceModel

''' <summary>
''' Kreator izvjestaja glavne knjige: lista definicija (KI_Grid), definicija izabranog izvjestaja
''' (KI_Load) koja se ureduje u tabeli i snima (KI_Save), brisanje (KI_Delete), izvoz definicije
''' u fajl (KI_Export) i stampa za period (GKIzvjestajReport, KI_Print).
''' </summary>
Public Class GKKreatorIzvjestajaForm

    Private dsDefinicija As DataSet

    Private Function Klijent() As CloudGK.CloudGKClient
        Dim xws As New CloudGK.CloudGKClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Return xws
    End Function

    Private Sub GKKreatorIzvjestajaForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        ' Editing plus a new-item row at the bottom let definition rows be typed straight into the
        ' bound table.
        GVDefinicija.OptionsBehavior.Editable = True
        GVDefinicija.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        PopulateGrid()
    End Sub

    Friend Sub PopulateGrid()
        Try
            Dim xws = Klijent()
            Dim ds As DataSet = xws.KI_Grid(gFirmaGUID)
            xws.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCIzvjestaji.DataSource = ds.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("GKKreatorIzvjestajaForm-PopulateGrid", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The name is read from a Naziv column, or from the first column when the list has none. With
    ''' no focused row it is an empty string, which every caller treats as nothing selected.
    ''' </summary>
    Private Function Naziv() As String
        Dim red As DataRow = GVIzvjestaji.GetFocusedDataRow
        If red Is Nothing Then Return ""
        Return NullToPrazno(red(If(red.Table.Columns.Contains("Naziv"), "Naziv", red.Table.Columns(0).ColumnName)))
    End Function

    ''' <summary>Loads the definition of the named report into the editing grid.</summary>
    Friend Sub UcitajDefiniciju(ByVal ImeIzvjestaja As String)
        ' The name box is set even when empty, so losing the focused row clears it without
        ' touching the loaded definition.
        txtNaziv.Text = ImeIzvjestaja
        If ImeIzvjestaja = "" Then Exit Sub
        Try
            Dim xws = Klijent()
            ' dsDefinicija is replaced as soon as the call returns. If the result has no tables,
            ' the grid keeps its old binding while dsDefinicija no longer matches it.
            dsDefinicija = xws.KI_Load(gFirmaGUID, ImeIzvjestaja)
            xws.Close()
            If dsDefinicija IsNot Nothing AndAlso dsDefinicija.Tables.Count > 0 Then GCDefinicija.DataSource = dsDefinicija.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("GKKreatorIzvjestajaForm-KI_Load", ex.ToString)
        End Try
    End Sub

    Private Sub GVIzvjestaji_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVIzvjestaji.FocusedRowChanged
        UcitajDefiniciju(Naziv())
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        ' A new definition starts from the columns of the one shown, without its rows.
        If dsDefinicija IsNot Nothing Then
            dsDefinicija = dsDefinicija.Clone
            If dsDefinicija.Tables.Count > 0 Then GCDefinicija.DataSource = dsDefinicija.Tables(0)
        End If
        txtNaziv.Text = ""
        txtNaziv.Focus()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If dsDefinicija Is Nothing OrElse txtNaziv.Text.Trim = "" Then
            WarningMessage("Unesite naziv izvjestaja.")
            Exit Sub
        End If
        ' The report name reaches the service as the DataSet's name, not as a separate argument.
        dsDefinicija.DataSetName = txtNaziv.Text.Trim
        Try
            SetHourGlass(True)
            Dim xws = Klijent()
            Dim poruka As String = xws.KI_Save(gFirmaGUID, dsDefinicija)
            xws.Close()
            ' A non-blank reply is a message from the service and is shown in place of the save
            ' sound.
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka) Else Sviraj("SNIMI")
        Catch ex As Exception
            GlobalServiceMessage("GKKreatorIzvjestajaForm-KI_Save", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
        ' The list is reloaded even after a failed save.
        PopulateGrid()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Dim ime As String = Naziv()
        If ime = "" Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & ime & "?", "", LR(21, -1), False)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        Try
            Dim xws = Klijent()
            Dim poruka As String = xws.KI_Delete(gFirmaGUID, ime)
            xws.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
        Catch ex As Exception
            GlobalServiceMessage("GKKreatorIzvjestajaForm-KI_Delete", ex.ToString)
        End Try
        PopulateGrid()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Dim ime As String = Naziv()
        If ime = "" Then Exit Sub
        Try
            Dim xws = Klijent()
            Dim bajti As Byte() = xws.KI_Export(gFirmaGUID, ime)
            xws.Close()
            ' An empty export opens no dialog, and the suggested file name is the report name.
            If bajti Is Nothing OrElse bajti.Length = 0 Then Exit Sub
            Using sfd As New SaveFileDialog
                sfd.FileName = ime
                If sfd.ShowDialog = DialogResult.OK Then System.IO.File.WriteAllBytes(sfd.FileName, bajti)
            End Using
        Catch ex As Exception
            GlobalServiceMessage("GKKreatorIzvjestajaForm-KI_Export", ex.ToString)
        End Try
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim ime As String = Naziv()
        If ime = "" Then Exit Sub
        ' Empty dates get the same defaults as on load: January 1 of this year and today.
        If deOdDatum.Text = "" Then deOdDatum.EditValue = New Date(Now.Year, 1, 1)
        If deDoDatum.Text = "" Then deDoDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(New GKIzvjestajReport(ime, CDate(deOdDatum.EditValue), CDate(deDoDatum.EditValue), 0, chkKontaNaDrugom.Checked, Nothing, chkPuniPromet.Checked), False)
        printTool.ShowRibbonPreview()
        printTool.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
