''' <summary>
''' Mali prozor s porukom dok traje posao na UI niti (npr. fiskalizacija iz TouchPOSForm): pozivalac
''' ga napravi s tekstom, pokaze, odradi posao i zatvori.
''' </summary>
Public Class PomocnaShowForm

    Public Sub New()
        Me.New("")
    End Sub

    Public Sub New(ByVal Poruka As String)
        InitializeComponent()
        lblPoruka.Text = Poruka
    End Sub

    Friend Property Poruka As String
        Get
            Return lblPoruka.Text
        End Get
        Set(value As String)
            lblPoruka.Text = value
            lblPoruka.Refresh()
        End Set
    End Property

End Class
