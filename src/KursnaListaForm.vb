''' <summary>
''' Kursna lista: kursevi iz cache-a (classKursnaLista.cacheKursnaLista), novi/izmjena/brisanje i
''' preuzimanje kursne liste CBBH kroz classKursnaLista (CloudSifrarnici). Kad pozivalac postavi
''' SetKursCallBack, izabrani kurs se vraca sa myPosiljalac ("DUG"/"POT").
''' </summary>
Public Class KursnaListaForm

    ''' <summary>
    ''' Called by Prenesi with myPosiljalac, an empty string and the focused row's rate.
    ''' </summary>
    Public Delegate Sub SetKursDelegat(ByVal DugPot As String, ByVal drugiUprazno As String, ByVal Kurs As Decimal)

    ''' <summary>
    ''' Passed back unchanged as the callback's first argument; the form does not read it otherwise.
    ''' </summary>
    Friend myPosiljalac As String = ""
    Private _SetKursCallBack As SetKursDelegat
    ''' <summary>
    ''' Must be set before Load, since Load shows btnIzaberi only when a callback is present.
    ''' </summary>
    Public WriteOnly Property SetKursCallBack As SetKursDelegat
        Set(value As SetKursDelegat)
            _SetKursCallBack = value
        End Set
    End Property

    ''' <summary>
    ''' A view over the shared cache table, so the grid's sort and currency filter leave the cache
    ''' rows and order unchanged.
    ''' </summary>
    Private dvKurs As DataView
    ''' <summary>
    ''' True from btnNovi until a successful save; any change of focused row runs PrikaziRed and
    ''' resets it, so the fields are then saved over that row instead.
    ''' </summary>
    Private isNovi As Boolean

    Private Sub KursnaListaForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        For Each lue As DevExpress.XtraEditors.LookUpEdit In {lueFilterValuta, lueKL_VALUTA}
            lue.Properties.DataSource = classKursnaLista.PopulateLookUpValuta
            lue.Properties.ValueMember = "VALUTA"
            lue.Properties.DisplayMember = "DISPLAY"
        Next
        dvKurs = New DataView(classKursnaLista.cacheKursnaLista)
        ' Newest first only when the cache has the date column; otherwise the view keeps the
        ' table's order.
        If classKursnaLista.cacheKursnaLista.Columns.Contains("KL_DATUMOD") Then dvKurs.Sort = "KL_DATUMOD DESC"
        GControl.DataSource = dvKurs
        btnIzaberi.Visible = (_SetKursCallBack IsNot Nothing)
        If GView.RowCount > 0 Then GView.FocusedRowHandle = 0
        ' Called directly so the fields are filled even when setting the focus raises no change
        ' event.
        PrikaziRed()
    End Sub

    Private Sub lueFilterValuta_EditValueChanged(sender As Object, e As EventArgs) Handles lueFilterValuta.EditValueChanged
        If dvKurs Is Nothing OrElse Not classKursnaLista.cacheKursnaLista.Columns.Contains("KL_VALUTA") Then Exit Sub
        ' Apostrophes are doubled so the value stays one literal in the RowFilter expression; an
        ' empty selection removes the filter.
        Dim valuta As String = NullToPrazno(lueFilterValuta.EditValue).Replace("'", "''")
        dvKurs.RowFilter = If(valuta = "", "", "KL_VALUTA='" & valuta & "'")
    End Sub

    Private Sub PrikaziRed()
        Dim red As DataRow = GView.GetFocusedDataRow
        isNovi = False
        ' With no focused row the fields keep their values, but isNovi is still reset.
        If red Is Nothing Then Exit Sub
        lueKL_VALUTA.EditValue = NullToPrazno(red("KL_VALUTA"))
        deKL_DATUMOD.EditValue = red("KL_DATUMOD")
        seKL_KURS.EditValue = NullToNula(red("KL_KURS"))
    End Sub

    Private Sub GView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        PrikaziRed()
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        isNovi = True
        lueKL_VALUTA.EditValue = Nothing
        deKL_DATUMOD.EditValue = FMDT(Now, DateFormat.ShortDate)
        seKL_KURS.EditValue = 0D
        lueKL_VALUTA.Focus()
    End Sub

    ''' <summary>Saves the fields as a new rate or over the focused one.</summary>
    Friend Function Snimi() As Boolean
        ' Currency and date are required; a rate of 0 is accepted.
        If NullToPrazno(lueKL_VALUTA.EditValue) = "" OrElse deKL_DATUMOD.Text = "" Then
            WarningMessage("Unesite valutu i datum.")
            Return False
        End If
        Dim red As DataRow
        If isNovi Then
            ' The new row is only created here, not added to the table, and then handed to
            ' classKursnaLista.Snimi.
            red = classKursnaLista.cacheKursnaLista.NewRow
            ' A temporary negative KL_ID, unique in the cache, until the service gives the real one.
            Dim najmanji As Integer = 0
            For Each r As DataRow In classKursnaLista.cacheKursnaLista.Rows
                ' Deleted rows are skipped, since reading their fields would throw.
                If r.RowState <> DataRowState.Deleted Then najmanji = Math.Min(najmanji, CInt(NullToNula(r("KL_ID"))))
            Next
            ' For example, cache ids 12, -1 and -3 give najmanji -3 and a new id of -4; with only
            ' positive ids it is -1, as najmanji starts at 0.
            red("KL_ID") = najmanji - 1
        Else
            ' Edits go into the focused cached row itself before classKursnaLista.Snimi is called.
            red = GView.GetFocusedDataRow
            If red Is Nothing Then Return False
        End If
        red("KL_VALUTA") = lueKL_VALUTA.EditValue
        red("KL_DATUMOD") = CDate(deKL_DATUMOD.EditValue)
        red("KL_KURS") = CDec(seKL_KURS.EditValue)
        If classKursnaLista.Snimi(isNovi, red) Then
            ' Cleared only on success, so a failed new save can be retried as new.
            isNovi = False
            Return True
        End If
        Return False
    End Function

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If Snimi() Then Sviraj("SNIMI")
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(red("KL_VALUTA")) & " " & NullToPrazno(red("KL_DATUMOD")), "", LR(21, -1), False)
        ' Only an explicit YES deletes; any other gYesNo value cancels.
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        classKursnaLista.Brisi(CInt(red("KL_ID")))
        ' Refills the fields from whichever row now has the focus.
        PrikaziRed()
    End Sub

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        classKursnaLista.ImportCBBH()
    End Sub

    ''' <summary>Hands the focused rate to the caller, with the side it was opened for.</summary>
    Friend Sub Prenesi()
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing OrElse _SetKursCallBack Is Nothing Then Exit Sub
        ' The rate comes from the focused row, not the edit field, so unsaved edits are not passed
        ' on; a null rate passes 0.
        _SetKursCallBack.Invoke(myPosiljalac, "", CDec(NullToNula(red("KL_KURS"))))
        ' Setting DialogResult closes the form when it was shown modally.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnIzaberi_Click(sender As Object, e As EventArgs) Handles btnIzaberi.Click
        Prenesi()
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left double-click on a data row picks the rate; negative row handles are ignored.
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then Prenesi()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
