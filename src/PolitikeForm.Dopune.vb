' Members of PolitikeForm that its callers use but none of its pieces declares.

Partial Public Class PolitikeForm

    ''' <summary>Opens the policies of one kind: 0 customers, 1 suppliers, 2 internal (MyPosiljalac).</summary>
    Public Sub New(ByVal Posiljalac As Integer)
        InitializeComponent()
        MyPosiljalac = Posiljalac
    End Sub

End Class
