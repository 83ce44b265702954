' A form that lists four fixed statement types in a tree grid and edits the focused row of a
' second grid in a hidden panel. Load fills both grids under a loading flag so that refilling the
' grid on focus change starts only after setup. The visibility of xTC is the mode state:
' btnIzmjeni and btnIzlaz act as edit/exit while it is hidden and as Snimi/cancel while it is
' shown. Modify opens the panel and copies the focused values into the text boxes.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class GKGodisnjiObrasciDefinicija
    ''' <summary>
    ''' Starts True and is cleared only at the end of Load, so any focus change raised while the
    ''' tree is being bound does not trigger PopulateGrid.
    ''' </summary>
    Dim myLoading As Boolean = True

    Private Sub GKGodisnjiObrasciDefinicija_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myLoading = True
        Resursi()
        PopulateTV()
        PopulateGrid()
        myLoading = False
    End Sub

    Private Sub Resursi()
    End Sub

    Private Sub GViewTree_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GViewTree.FocusedRowChanged
        If Not myLoading Then PopulateGrid()
    End Sub

    Private Sub PopulateTV()
        Dim mt As New DataTable

        mt.Columns.Add("ID", GetType(System.String))
        mt.Columns.Add("Naziv", GetType(System.String))
        Dim n As DataRow

        ' Each row pairs a two-letter ID with the display name; the four rows are fixed here
        ' rather than read from data.
        n = mt.NewRow
        n.Item("ID") = "BS"
        n.Item("Naziv") = "Bilans Stanja"
        mt.Rows.Add(n)

        n = mt.NewRow
        n.Item("ID") = "BU"
        n.Item("Naziv") = "Bilans Uspjeha"
        mt.Rows.Add(n)

        n = mt.NewRow
        n.Item("ID") = "GT"
        n.Item("Naziv") = "Gotovinski Tokovi - Direktna"
        mt.Rows.Add(n)

        n = mt.NewRow
        n.Item("ID") = "GI"
        n.Item("Naziv") = "Gotovinski Tokovi - Indirektna"
        mt.Rows.Add(n)

        GCCTree.DataSource = mt

        mt.Dispose()
        mt = Nothing
    End Sub


    Private Sub PopulateGrid()
    End Sub

    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click

    End Sub

    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        ' LockPanel is the only code here that changes xTC.Visible, so this test tells edit mode
        ' from browse mode.
        If Not xTC.Visible Then
            Modify()
        Else
            Snimi()
        End If
    End Sub


    Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        If Not xTC.Visible Then
            Me.Close()
        Else
            LockPanel(False)
        End If
    End Sub

    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Return
                Modify()
        End Select
    End Sub

    Private Sub GView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Two or more left clicks count; negative row handles, which DevExpress uses for non-data
        ' rows, are ignored.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                Modify()
            End If
        End If
    End Sub
    Private Sub ClearFields()
        txtIzvjestaj.Text = ""
        txtRBR.Text = ""
        txtFormula.Text = ""
    End Sub
    ''' <summary>
    ''' Ulaz True relabels the two buttons and shows xTC at the top-left; False restores the labels
    ''' and hides it without clearing the fields.
    ''' </summary>
    Private Sub LockPanel(ByVal Ulaz As Boolean)

        If Ulaz Then
            btnIzmjeni.Text = "Snimi"
            btnIzlaz.Text = "Otkaži"
            xTC.Location = New System.Drawing.Point(8, 8)
            xTC.Visible = True
        Else
            btnIzmjeni.Text = "Izmjeni"
            btnIzlaz.Text = "Izlaz"
            xTC.Visible = False
        End If
    End Sub

    Private Sub Modify()
        LockPanel(True)

        ClearFields()

        ' The report name comes from the tree and the number from the grid; only the formula is
        ' passed through NullToPrazno.
        txtIzvjestaj.Text = GViewTree.GetFocusedRowCellValue(colGRUnaziv)
        txtRBR.Text = GView.GetFocusedRowCellValue(colIZV_RBR)
        txtFormula.Text = NullToPrazno(GView.GetFocusedRowCellValue(colIZV_FOR))
    End Sub

    Private Sub Snimi()

    End Sub
End Class
