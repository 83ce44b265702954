''' <summary>
''' Lets an administrator open maintenance forms in two ways: by holding Ctrl+Alt and pressing a
''' function key, or by typing that shortcut's name into txtSQL and clicking btnRun. Forms opened
''' this way get this form's MdiParent, so they appear in the same MDI container, while
''' SMTPSettingsForm opens as a modal dialog. Load sets the captions and hides cbo1. Once
''' PopulateCBO has filled cbo1, choosing an entry copies its text into txtSQL.
''' </summary>
Public Class AdminManagerForm

    Private Sub AdminManagerForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Both Ctrl and Alt must be held down. F10 has no key binding here and can be reached only
        ' by typing it for btnRun.
        If e.Control = True AndAlso e.Alt = True Then
            If e.KeyCode = Keys.F12 Then
                Dim f As New PrenosElviLinForm With {.MdiParent = MdiParent}
                f.Show()
            ElseIf e.KeyCode = Keys.F11 Then
                Dim f As New xxForma With {.MdiParent = MdiParent}
                f.Show()
            ElseIf e.KeyCode = Keys.F9 Then
                Dim f As New SMTPSettingsForm
                f.ShowDialog()
            End If
        End If
    End Sub

    Private Sub AdminManagerForm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
    End Sub

    Private Sub AdminManagerForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        cbo1.Visible = False
    End Sub

    Private Sub Resursi()
        Text = "Admin Manager"
        btnRun.Text = LR(16)
        btnCancel.Text = LR(15)

    End Sub

    Private Sub PopulateCBO()
        Dim dt As DataTable
        Dim dr As DataRow
        Dim i As Short = 0
        dt = New DataTable
        dt.Columns.Add("Komanda")
        dr = dt.NewRow
        ' The first entry sets PDVMinor to one less than the running application's minor version;
        ' for example, version x.5 produces "... SET PDVMinor = 4".
        dr("Komanda") = "UPDATE LORNETRA000.dbo.typver SET PDVMinor = " & CStr(My.Application.Info.Version.Minor - 1)
        dt.Rows.Add(dr)
        ' Adds the entries POKRENI101 through POKRENI115.
        For i = 1 To 15
            dr = dt.NewRow
            dr("Komanda") = "POKRENI" & CStr(100 + i)
            dt.Rows.Add(dr)
        Next

        cbo1.Properties.DataSource = dt
        cbo1.Properties.ValueMember = "Komanda"
        cbo1.Properties.DisplayMember = "Komanda"
        Dim col As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Komanda", "Komanda", 100)
        cbo1.Properties.Columns.Add(col)
        dt.Dispose()
        cbo1.EditValue = "UPDATE LORNETRA000.dbo.typver SET PDVMinor = " & CStr(My.Application.Info.Version.Minor - 1)
    End Sub

    Private Sub cbo1_EditValueChanged(sender As Object, e As EventArgs) Handles cbo1.EditValueChanged
        txtSQL.Text = CType(cbo1.EditValue, String)

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Sviraj("IZLAZ")
        Close()
    End Sub

    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun.Click
        ' The text is upper-cased before comparing, so "ctrl+alt+f12" matches, but any surrounding
        ' spaces prevent a match. Text that matches no shortcut only shows a warning.
        If txtSQL.Text.ToUpper = "CTRL+ALT+F12" Then
            Dim f As New PrenosElviLinForm With {.MdiParent = MdiParent}
            f.Show()
        ElseIf txtSQL.Text.ToUpper = "CTRL+ALT+F11" Then
            Dim f As New xxForma With {.MdiParent = MdiParent}
            f.Show()
        ElseIf txtSQL.Text.ToUpper = "CTRL+ALT+F10" Then
            Dim f As New AdminManagerForm2 With {.MdiParent = MdiParent}
            f.Show()
        ElseIf txtSQL.Text.ToUpper = "CTRL+ALT+F9" Then
            Dim f As New SMTPSettingsForm
            f.ShowDialog()
        Else
            WarningMessage("NE DIRAJ!!!")
        End If
    End Sub


End Class
