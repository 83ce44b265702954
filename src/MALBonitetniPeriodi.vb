''' <summary>
''' Bonitetni periodi kluba potrosaca, izmjenjivi u gridu: lista kroz
''' classEvsazaCardPeriodi.PopulateGridPeriodi, novi i izmijenjeni redovi kroz SnimiPeriod,
''' brisanje izabranog kroz BrisiPeriod (prva kolona je ID perioda).
''' </summary>
Public Class MALBonitetniPeriodi
    ''' <summary>
    ''' Replaced by each PopulateGrid, which drops any rows not yet saved.
    ''' </summary>
    Private dtMain As DataTable

    Private Sub MALBonitetniPeriodi_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "Bonitetni periodi"
        btnNovi.Text = LR(157, 0)
        btnSnimi.Text = LR(162, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)
        ' Grid edits change only dtMain; nothing reaches the service until Snimi.
        GView.OptionsBehavior.Editable = True
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateGrid()
        dtMain = classEvsazaCardPeriodi.PopulateGridPeriodi()
        GControl.DataSource = dtMain
    End Sub

    Private Sub Novi()
        If dtMain Is Nothing Then Exit Sub
        dtMain.Rows.Add(dtMain.NewRow)
        ' The row starts empty, and the last row handle, RowCount - 1, is focused for editing.
        GView.FocusedRowHandle = GView.RowCount - 1
    End Sub

    ''' <summary>Snima nove i izmijenjene redove; vraca broj snimljenih.</summary>
    Friend Function Snimi() As Integer
        If dtMain Is Nothing Then Return 0
        Dim Periodi As New classEvsazaCardPeriodi
        Dim Snimljeno As Integer = 0
        ' Only new and changed rows are taken, in table order; unchanged and deleted rows are
        ' skipped.
        For Each Red As DataRow In dtMain.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            ' A negative result stops the loop: earlier rows count as saved and later ones stay
            ' pending.
            If Periodi.SnimiPeriod(Red.RowState = DataRowState.Added, Red) < 0 Then Exit For
            Snimljeno += 1
        Next
        If Snimljeno > 0 Then
            Sviraj("STAVKA")
            ' The reload replaces dtMain, rows that stopped the loop included; with none saved
            ' there is no reload.
            PopulateGrid()
        End If
        Return Snimljeno
    End Function

    Friend Function Brisi() As Boolean
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Return False
        ' A row never saved is only removed locally, without asking.
        If Red.RowState = DataRowState.Added Then
            dtMain.Rows.Remove(Red)
            Return True
        End If
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(Red(0)), "", LR(21, -1), False)
        ' Only NO cancels here; any other gYesNo value goes on to delete.
        If gYesNo = ENUM_YES_NO.NO Then Return False
        ' On failure the grid stays as it is.
        If Not classEvsazaCardPeriodi.BrisiPeriod(CInt(Red(0))) Then Return False
        PopulateGrid()
        Return True
    End Function

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
End Class
