Partial Public Class MainForm

    ''' <summary>
    ''' The program's start: the language items and the ribbon's texts, then the start of work in a
    ''' company, the same one a company switch runs.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MeLoading = True
        PostaviJezikeUMeniju()
        Resursi()
        PrijavaUFirmu()
        MeLoading = False
    End Sub

End Class
