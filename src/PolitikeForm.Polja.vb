' Holds the form's public filter, title and sender fields, plus its constructor.
Partial Public Class PolitikeForm

    Public MyPosiljalac% = 0
    ''' <summary>
    ''' Both default filters keep only rows whose active column is nonzero.
    ''' </summary>
    Public myFilter As String = "POL_Aktivno <> 0"
    Public myFilterPartneri As String = "P_Aktivno <> 0"
    Public MyTitle As String = ""

    Dim myNacinGrida() As String = {LR(257, -1), LR(110, -1)}

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
