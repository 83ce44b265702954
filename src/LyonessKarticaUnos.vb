''' <summary>
''' Collects a card number and passes it to a callback the caller supplies. LyonessCallback must be
''' set before the text box validates. A valid number runs the callback and closes the form; any
''' other entry is cleared.
''' </summary>
Public Class LyonessKarticaUnos
    Private _lyonessCallBack As SetNapomeneDelegat
    Public WriteOnly Property LyonessCallback() As SetNapomeneDelegat
        Set(ByVal value As SetNapomeneDelegat)
            _lyonessCallBack = value
        End Set
    End Property

    Private Sub lyonessKartica_Validated(sender As Object, e As System.EventArgs) Handles lyonessKartica.Validated
        ' Needs more than 8 characters and a 77 prefix: 771234567 (9 characters) passes, but
        ' 77123456 (8) is cleared.
        If lyonessKartica.Text.Length > 8 And lyonessKartica.Text.StartsWith("77") Then
            If Not _lyonessCallBack Is Nothing Then
                _lyonessCallBack.Invoke(lyonessKartica.Text)
                Me.Close()
            End If
        Else
            lyonessKartica.Text = ""
        End If
    End Sub

    Private Sub btnOtkazi_Click(sender As System.Object, e As System.EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub LyonessKarticaUnos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        btnOtkazi.Text = LR(15, 0)
    End Sub
End Class
