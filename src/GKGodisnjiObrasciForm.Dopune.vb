' Handlers of GKGodisnjiObrasciForm that none of its pieces has.

Partial Public Class GKGodisnjiObrasciForm

    ''' <summary>The title-bar help button opens the chapter of the yearly forms (Glavna knjiga, 1110).</summary>
    Private Sub GKGodisnjiObrasciForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(PoglavljeHelpa.GlavnaKnjiga_GodisnjiObrasci)
        e.Cancel = True
    End Sub
End Class
