''' <summary>
''' Prozor napretka (ProgressPanel) za sinhronizacije: pozivalac postavi naslov i opis kroz
''' SetCaption/SetDescription, pokaze ga i zatvori kad posao zavrsi.
''' </summary>
Public Class PomocnaShow2Form

    Public Sub SetCaption(ByVal caption As String)
        ProgressPanel1.Caption = caption
        Me.Text = caption
    End Sub

    Public Sub SetDescription(ByVal description As String)
        ProgressPanel1.Description = description
    End Sub

End Class
