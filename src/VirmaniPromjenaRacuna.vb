Imports DevExpress.XtraGrid.Views.Base

Public Class VirmaniPromjenaRacuna
    ''' <summary>
    ''' Assigned by the opener; Promjeni passes it the chosen account text and True.
    ''' </summary>
    Friend myCallBack As GenericSaveDelegat = Nothing
    ''' <summary>
    ''' Stays True while the grid fills so FocusedRowChanged is ignored; Load then copies row 0 into
    ''' the textbox itself.
    ''' </summary>
    Private isLoading As Boolean = True

    Private Sub VirmaniPromjenaRacuna_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True
        Call Resursi()

        Call PopulateGRID()
        isLoading = False
        If GView.RowCount > 0 Then
            txtBrojRacuna.Text = CStr(GView.GetRowCellValue(0, colRACUN))

        End If

    End Sub

    Private Sub Resursi()

        Text = LR(129, -1) & " - " & LR(692, -1)
        colRACUN.Caption = LR(692, -1)


        lblBrojRacuna.Text = LR(223, -1)
        btnIzlaz.Text = LR(56, -1)
        btnPromjeni.Text = LR(162, -1)

    End Sub

    Private Sub PopulateGRID()
        Dim s As String = NullToPrazno(GetFirma().RTF).Trim()
        Dim dt As New DataTable
        dt.Columns.Add("RACUN", GetType(String))
        Try
            Dim sLines() As String
            Dim nLine As Integer
            Dim row As DataRow
            sLines = s.Split(vbCrLf)

            For nLine = 0 To sLines.Length - 1
                Try
                    ' Each piece is trimmed, so stray line-break characters or spaces around an
                    ' account don't count toward its length.
                    s = NullToPrazno(sLines(nLine).ToString()).Trim

                    ' Only a 16-character numeric line becomes a row: "1234567890123456" is kept,
                    ' while "12345678" or a text line is skipped.
                    If s.Length = 16 And IsNumeric(s) Then
                        row = dt.NewRow
                        row("RACUN") = s
                        dt.Rows.Add(row)
                    End If

                Catch
                End Try
            Next
            ' The grid is bound to a copy, so the original table can be disposed right after.
            GControl.DataSource = dt.Copy()
            dt.Dispose()
        Catch
        End Try
    End Sub

    Private Sub GView_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        If isLoading = True Then Exit Sub

        ' Once loading is done, moving through the grid shows the focused account in the textbox.
        txtBrojRacuna.Text = CStr(GView.GetFocusedRowCellValue(colRACUN))

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPromjeni_Click(sender As Object, e As EventArgs) Handles btnPromjeni.Click
        ' With an empty textbox nothing happens and the form stays open.
        If txtBrojRacuna.Text <> "" Then
            myCallBack.Invoke(txtBrojRacuna.Text, True)
            Me.Close()
        End If
    End Sub
End Class
