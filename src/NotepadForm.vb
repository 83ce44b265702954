''' <summary>
''' Shows text that the caller puts in tekstZaMemo, which must be set before Load copies it into
''' MemoPolje.
''' </summary>
Public Class NotepadForm

    Friend tekstZaMemo As String

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub NotepadForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        btnExit.Text = LR(56, 0)
        MemoPolje.Text = tekstZaMemo
    End Sub
End Class
