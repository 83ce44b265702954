''' <summary>
''' Closes this window when its cancel button is clicked, without saving or checking anything first.
''' </summary>
Public Class CjenDobavSetovanjeArtikla

    Private Sub btnSnimiCjen_Click(sender As Object, e As EventArgs) Handles btnSnimiCjen.Click
    End Sub

    Private Sub btnOtkazCjen_Click(sender As Object, e As EventArgs) Handles btnOtkazCjen.Click
        Me.Close()
    End Sub
End Class
