''' <summary>
''' Prozor napretka dok se sifrarnici ucitavaju (promjena firme, MainForm.OsnovniMeni): lbl1 je opis posla,
''' lblSifrarnici sifrarnik koji se upravo ucitava; svaki novi sifrarnik pomjera traku za korak.
''' </summary>
Public Class ConnectForm

    Private myKorak As Integer

    ''' <param name="Korak">how far the bar moves for each code list</param>
    Public Sub New(ByVal Korak As Integer)
        InitializeComponent()
        myKorak = Korak
        ProgressBarControl1.Properties.Step = Korak
        ProgressBarControl1.EditValue = 0
    End Sub

    Private Sub lblSifrarnici_TextChanged(sender As Object, e As EventArgs) Handles lblSifrarnici.TextChanged
        ProgressBarControl1.EditValue = Math.Min(CInt(ProgressBarControl1.EditValue) + myKorak, ProgressBarControl1.Properties.Maximum)
        ProgressBarControl1.Refresh()
    End Sub

End Class
