''' <summary>
''' Izbor stola u restoranskoj kasi: stolovi sa otvorenim narudzbama kroz classPOSKasa.POS_LoadStolova
''' (kolona STOL), narudzbe izabranog stola kroz classPOSKasa.POS_NarudzbeZaStol. Odaberi vraca broj
''' stola kroz SetStoCallback i zatvara prozor sa OK.
''' </summary>
Public Class TouchStoloviForm
    Friend mySkladiste As Short
    Friend myKasa As Short
    Friend myTrenutniKonobarID As String = ""
    ''' <summary>
    ''' Odaberi invokes this with the chosen table number before it sets DialogResult to OK. When it
    ''' is not set, the dialog still returns OK but passes no number back.
    ''' </summary>
    Friend SetStoCallback As Action(Of Integer)

    Private Sub TouchStoloviForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        ' Starting at 0 makes Odaberi refuse the choice until a row is focused or a number is
        ' typed.
        seSto.EditValue = 0
        ' Esc then clicks btnIzlaz, so the dialog ends with Cancel.
        Me.CancelButton = btnIzlaz
        PopulateStolovi()
    End Sub

    Friend Sub PopulateStolovi()
        Dim sOdgovor As String = ""
        Dim dt As DataTable = classPOSKasa.POS_LoadStolova(mySkladiste, myKasa, sOdgovor)
        ' On an error message or a missing table, the grid keeps whatever it showed before, and
        ' the message is not displayed.
        If dt IsNot Nothing AndAlso String.IsNullOrEmpty(sOdgovor) Then GControl.DataSource = dt
    End Sub

    Private Sub GView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Exit Sub
        ' Focusing a table row copies its STOL into seSto, so Odaberi returns that row's number,
        ' and it loads that table's orders into the second grid.
        seSto.EditValue = CInt(NullToNula(Red("STOL")))
        GCNarudzbe.DataSource = classPOSKasa.POS_NarudzbeZaStol(mySkladiste, CShort(NullToNula(Red("STOL"))))
    End Sub

    Friend Function Odaberi() As Boolean
        Dim Sto As Integer = CInt(NullToNula(seSto.EditValue))
        ' Zero or negative numbers are refused and focus goes back to the editor, so the user can
        ' type a table.
        If Sto <= 0 Then
            seSto.Focus()
            Return False
        End If
        If SetStoCallback IsNot Nothing Then SetStoCallback.Invoke(Sto)
        Me.DialogResult = DialogResult.OK
        Return True
    End Function

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a double click on a data row selects, since negative handles are not data rows.
        If e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then
            If Odaberi() Then Me.Close()
        End If
    End Sub

    Private Sub btnOdaberi_Click(sender As Object, e As EventArgs) Handles btnOdaberi.Click
        If Odaberi() Then Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
