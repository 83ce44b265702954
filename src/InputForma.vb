''' <summary>
''' Prompt dialog whose Friend fields must be set before it is shown, because Load copies them into
''' the controls; the reply goes to the shared gInputFormOdogovor.
''' </summary>
Public Class InputForma
    Friend sNaslov As String = "lorneTra EDI"
    Friend sPitanje As String = ""
    Friend zasticenOdgovor As Boolean = False
    Private Sub InputForma_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnCancel.Text = LR(15, 0)
        If zasticenOdgovor Then
            txtUpis.Properties.PasswordChar = "*"c
        End If
        Text = sNaslov
        lblUpis.Text = sPitanje
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        gInputFormOdogovor = txtUpis.Text
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancel stores an empty string, so from this variable alone a cancel looks the same as an
        ' empty OK reply.
        gInputFormOdogovor = String.Empty
    End Sub

End Class
