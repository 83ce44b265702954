''' <summary>
''' One cell of MyCollection: a single value the bound grid shows and edits; SetValue changes it
''' in place (MyCollection.Assign and RemoveAndShiftAt copy values row to row).
''' </summary>
Public Class Row
    Private myVal As Object

    Public Sub New(ByVal Val As Object)
        myVal = Val
    End Sub

    Public Property Val() As Object
        Get
            Return myVal
        End Get
        Set(ByVal value As Object)
            myVal = value
        End Set
    End Property

    Public Sub SetValue(ByVal Val As Object)
        myVal = Val
    End Sub
End Class
