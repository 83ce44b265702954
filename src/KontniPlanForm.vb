''' <summary>
''' Kontni plan: lista konta iz cache-a (classKonta.cacheKonta), novi/izmjena/brisanje kroz
''' classKonta.Snimi i Brisi (CloudSifrarnici Snimi_Konta, Brisi_Konta). Kao birac (VrstaPoziva
''' Sifra ili Naziv) filtrira po PosiljalacVrijednost i vraca izabrani konto kroz SetKontaCallBack.
''' </summary>
Public Class KontniPlanForm

    ''' <summary>
    ''' Default means plain list mode. Sifra or Naziv means picker mode: btnIzaberi is shown, the
    ''' search starts from PosiljalacVrijednost, and a double-click or Enter hands the row back.
    ''' </summary>
    Friend VrstaPoziva As VrstaPozivaEnum
    ''' <summary>
    ''' The caller's typed text. It is used only in picker mode, after OcistiPrenos, as the starting
    ''' search.
    ''' </summary>
    Public Property PosiljalacVrijednost As String = ""
    Private _SetKontaCallBack As SetKontoDelegat
    ''' <summary>
    ''' The caller sets this before ShowDialog. Prenesi does nothing while it is unset.
    ''' </summary>
    Public WriteOnly Property SetKontaCallBack As SetKontoDelegat
        Set(value As SetKontoDelegat)
            _SetKontaCallBack = value
        End Set
    End Property

    ''' <summary>
    ''' A view over the shared cacheKonta table, so rows saved or deleted through classKonta appear
    ''' here. Filtriraj sets its RowFilter.
    ''' </summary>
    Private dvKonta As DataView
    ''' <summary>
    ''' True only between a click on New and a successful Snimi. PrikaziRed clears it on every focus
    ''' change, so moving to another row leaves new-entry mode.
    ''' </summary>
    Private isNovi As Boolean

    Private Sub KontniPlanForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        lueK_TIPKONTA.Properties.DataSource = classKonta.GetTipoveKonta
        lueK_TIPKONTA.Properties.ValueMember = "ID"
        lueK_TIPKONTA.Properties.DisplayMember = "Tip"

        dvKonta = New DataView(classKonta.cacheKonta)
        ' Both sorting and Filtriraj are skipped when the code column is absent.
        If classKonta.cacheKonta.Columns.Contains("K_KONTO") Then dvKonta.Sort = "K_KONTO"
        GControl.DataSource = dvKonta

        ' Picker: the caller's text (a leading "-" means by name) filters the list.
        btnIzaberi.Visible = (VrstaPoziva <> VrstaPozivaEnum.VrstaPoziva_Default)
        If VrstaPoziva <> VrstaPozivaEnum.VrstaPoziva_Default Then
            ' Filtriraj is called below in either mode, so the list is filtered even when the
            ' search box is not filled here.
            txtTrazi.Text = OcistiPrenos(PosiljalacVrijednost)
        End If
        Filtriraj()
        ' Focusing the first row lets PrikaziRed show it. With no rows, PrikaziRed clears the
        ' fields.
        If GView.RowCount > 0 Then GView.FocusedRowHandle = 0
        PrikaziRed()
    End Sub

    Private Sub Filtriraj()
        If dvKonta Is Nothing OrElse Not classKonta.cacheKonta.Columns.Contains("K_KONTO") Then Exit Sub
        ' A leading "-" is stripped and single quotes are doubled so they stay inside the filter
        ' literal. For example, "-O'Neil" becomes O''Neil and is searched by name.
        Dim tekst As String = NullToPrazno(txtTrazi.Text).TrimStart("-"c).Replace("'", "''")
        If tekst = "" Then
            dvKonta.RowFilter = ""
        ElseIf VrstaPoziva = VrstaPozivaEnum.Naziv OrElse NullToPrazno(txtTrazi.Text).StartsWith("-") Then
            dvKonta.RowFilter = "K_OPISKONTA LIKE '%" & tekst & "%'"
        Else
            dvKonta.RowFilter = "K_KONTO LIKE '" & tekst & "%'"
        End If
    End Sub

    Private Sub txtTrazi_EditValueChanged(sender As Object, e As EventArgs) Handles txtTrazi.EditValueChanged
        Filtriraj()
    End Sub

    Private Sub PrikaziRed()
        Dim red As DataRow = GView.GetFocusedDataRow
        isNovi = False
        If red Is Nothing Then
            ClearFields()
            Exit Sub
        End If
        ' The code of an existing row is read-only, so an edit cannot change the key. New unlocks
        ' it.
        txtK_KONTO.Text = NullToPrazno(red("K_KONTO"))
        txtK_OPISKONTA.Text = NullToPrazno(red("K_OPISKONTA"))
        txtK_OPISKONTA2.Text = NullToPrazno(red("K_OPISKONTA2"))
        ' A null type shows as 0. Val also turns non-numeric text into 0.
        lueK_TIPKONTA.EditValue = If(IsDBNull(red("K_TIPKONTA")), CShort(0), CShort(Val(red("K_TIPKONTA"))))
        chkK_Aktivno.Checked = BitUBoolean(red("K_Aktivno"))
        txtK_KONTO.Properties.ReadOnly = True
    End Sub

    Private Sub ClearFields()
        txtK_KONTO.Text = ""
        txtK_OPISKONTA.Text = ""
        txtK_OPISKONTA2.Text = ""
        lueK_TIPKONTA.EditValue = CShort(0)
        chkK_Aktivno.Checked = True
    End Sub

    Private Sub GView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        PrikaziRed()
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        ClearFields()
        isNovi = True
        txtK_KONTO.Properties.ReadOnly = False
        txtK_KONTO.Focus()
    End Sub

    ''' <summary>Saves the fields as a new account or over the focused one.</summary>
    Friend Function Snimi() As Boolean
        If NullToPrazno(txtK_KONTO.Text).Trim = "" Then
            WarningMessage("Unesite konto.")
            Return False
        End If
        Dim red As DataRow
        If isNovi Then
            ' Rows.Find needs a primary key on cacheKonta and is given the trimmed code, so a
            ' duplicate is rejected before a row is built.
            If classKonta.cacheKonta.Rows.Find(txtK_KONTO.Text.Trim) IsNot Nothing Then
                WarningMessage("Konto " & txtK_KONTO.Text.Trim & " vec postoji.")
                Return False
            End If
            red = classKonta.cacheKonta.NewRow
            red("K_KONTO") = txtK_KONTO.Text.Trim
        Else
            red = GView.GetFocusedDataRow
            If red Is Nothing Then Return False
        End If
        red("K_OPISKONTA") = txtK_OPISKONTA.Text
        red("K_OPISKONTA2") = txtK_OPISKONTA2.Text
        ' An empty lookup stores type 0, the same default ClearFields sets.
        red("K_TIPKONTA") = If(lueK_TIPKONTA.EditValue Is Nothing, CShort(0), lueK_TIPKONTA.EditValue)
        red("K_Aktivno") = chkK_Aktivno.Checked
        ' isNovi is cleared only on success, so retrying after a failed save still treats the
        ' entry as new.
        If classKonta.Snimi(isNovi, red) Then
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
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(red("K_KONTO")) & " - " & NullToPrazno(red("K_OPISKONTA")), "", LR(21, -1), False)
        ' ShowYesNo reports the answer through gYesNo. Anything but Yes cancels.
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        classKonta.Brisi(NullToPrazno(red("K_KONTO")))
        ' The fields are refreshed from whichever row is focused after the delete, or cleared if
        ' none is.
        PrikaziRed()
    End Sub

    ''' <summary>Hands the focused account to the caller's callback (picker mode).</summary>
    Friend Sub Prenesi()
        Dim red As DataRow = GView.GetFocusedDataRow
        ' Both a focused row and a callback are needed.
        If red Is Nothing OrElse _SetKontaCallBack Is Nothing Then Exit Sub
        _SetKontaCallBack.Invoke(NullToPrazno(red("K_KONTO")), NullToPrazno(red("K_OPISKONTA")), NullToPrazno(red("K_OPISKONTA2")), NullToPrazno(red("K_TIPKONTA")))
        ' On a modal form, setting DialogResult closes it and returns OK to ShowDialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnIzaberi_Click(sender As Object, e As EventArgs) Handles btnIzaberi.Click
        Prenesi()
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Negative handles, such as group rows, are ignored. Double-click selection works only in
        ' picker mode.
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 AndAlso VrstaPoziva <> VrstaPozivaEnum.VrstaPoziva_Default Then Prenesi()
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        If e.KeyCode = Keys.Enter AndAlso VrstaPoziva <> VrstaPozivaEnum.VrstaPoziva_Default Then Prenesi()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
