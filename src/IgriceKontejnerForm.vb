''' <summary>
''' Shows one game control at a time inside BazniPanel: grid Tetris on load, then swaps between
''' Tetris and Sudoku on button clicks. Each swap removes and disposes the shown control and sets
''' its field to Nothing. A Nothing field therefore marks the game that is not shown.
''' </summary>
Public Class IgriceKontejnerForm
    Dim myTetris As GridTetris
    Dim mySudoku As SudokuIgra
    Private Sub IgriceKontejnerForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        myTetris = New GridTetris
        ' Leaves 50 pixels of width and 10 of height free, so a 600 by 400 panel gives a 550 by
        ' 390 control.
        myTetris.Size = New Size(BazniPanel.Width - 50, BazniPanel.Height - 10)
        BazniPanel.Controls.Add(myTetris)
        myTetris.Location = New Point(3, 3)
    End Sub
    Private Sub btnZatvori_Click(sender As System.Object, e As System.EventArgs) Handles btnZatvori.Click
        BazniPanel.Controls.Remove(myTetris)
        If myTetris IsNot Nothing Then
            myTetris.Dispose()
            myTetris = Nothing
        End If
        Me.Close()
    End Sub

    Private Sub btnTetris_Click(sender As System.Object, e As System.EventArgs) Handles btnTetris.Click
        If mySudoku IsNot Nothing Then
            BazniPanel.Controls.Remove(mySudoku)
            mySudoku.Dispose()
            mySudoku = Nothing
        End If
        ' A repeat click while Tetris is shown adds no second copy.
        If myTetris Is Nothing Then
            myTetris = New GridTetris
            myTetris.Size = New Size(BazniPanel.Width - 50, BazniPanel.Height - 10)
            BazniPanel.Controls.Add(myTetris)
            myTetris.Location = New Point(3, 3)
        End If
    End Sub

    Private Sub btnSudoku_Click(sender As System.Object, e As System.EventArgs) Handles btnSudoku.Click
        If myTetris IsNot Nothing Then
            BazniPanel.Controls.Remove(myTetris)
            myTetris.Dispose()
            myTetris = Nothing
        End If
        If mySudoku Is Nothing Then
            mySudoku = New SudokuIgra()
            ' Anchoring to all four edges makes Sudoku resize with the panel, while Tetris keeps
            ' the fixed size set when it was created.
            mySudoku.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            BazniPanel.Controls.Add(mySudoku)
        End If
    End Sub
End Class
