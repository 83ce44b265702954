''' <summary>
''' Specijalne akcije kluba potrosaca, izmjenjive u gridu: lista kroz
''' classEvsazaCardAkcije.PopulateGridAkcije, novi redovi zajedno kroz SnimiNoveAkcije,
''' izmijenjeni red po red kroz SnimiIzmjenuAkcije, brisanje izabranog kroz BrisiAkciju (prva
''' kolona je ID akcije).
''' </summary>
Public Class MALSpecijaleAkcije
    ''' <summary>
    ''' Grid data source, replaced on each PopulateGrid. Novi, Snimi and Brisi work on its rows, and
    ''' Snimi uses their row states to decide what to send.
    ''' </summary>
    Private dtMain As DataTable

    Private Sub MALSpecijaleAkcije_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "Specijalne akcije"
        btnNovi.Text = LR(157, 0)
        btnSnimi.Text = LR(162, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)
        GView.OptionsBehavior.Editable = True
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateGrid()
        ' Replacing the table drops any unsaved rows and edits. It also resets the row states.
        dtMain = classEvsazaCardAkcije.PopulateGridAkcije()
        GControl.DataSource = dtMain
    End Sub

    Private Sub Novi()
        If dtMain Is Nothing Then Exit Sub
        dtMain.Rows.Add(dtMain.NewRow)
        GView.FocusedRowHandle = GView.RowCount - 1
    End Sub

    ''' <summary>Snima nove i izmijenjene akcije; vraca False kad servis javi gresku.</summary>
    Friend Function Snimi() As Boolean
        If dtMain Is Nothing Then Return False
        Dim Akcije As New classEvsazaCardAkcije
        ' GetChanges returns a copy of only the Added rows, or Nothing when there are none.
        Dim Nove As DataTable = dtMain.GetChanges(DataRowState.Added)
        If Nove IsNot Nothing AndAlso Nove.Rows.Count > 0 Then
            ' A negative result stops here without reloading, so dtMain keeps its row states.
            If Akcije.SnimiNoveAkcije(Nove) < 0 Then Return False
        End If
        ' An empty filter and sort with ModifiedCurrent yields each edited row, and each one is
        ' saved by its own call.
        For Each Red As DataRow In dtMain.Select("", "", DataViewRowState.ModifiedCurrent)
            If Akcije.SnimiIzmjenuAkcije(Red) < 0 Then Return False
        Next
        Sviraj("STAVKA")
        PopulateGrid()
        Return True
    End Function

    Friend Function Brisi() As Boolean
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Return False
        ' A row that was never saved is removed locally, with no confirmation and no service call.
        If Red.RowState = DataRowState.Added Then
            dtMain.Rows.Remove(Red)
            Return True
        End If
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(Red(0)), "", LR(21, -1), False)
        ' ShowYesNo leaves the user's answer in gYesNo.
        If gYesNo = ENUM_YES_NO.NO Then Return False
        If Not classEvsazaCardAkcije.BrisiAkciju(NullToPrazno(Red(0))) Then Return False
        PopulateGrid()
        Return True
    End Function

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        ' The returned success flag is ignored here.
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
