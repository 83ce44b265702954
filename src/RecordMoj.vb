''' <summary>
''' Wraps one Decimal value, set by the constructor and readable or replaceable through Zatvoreno.
''' </summary>
Public Class RecordMoj
    Private zatvoreno_Renamed As Decimal
    Public Property Zatvoreno As Decimal
        Get
            Return zatvoreno_Renamed
        End Get
        Set(value As Decimal)
            zatvoreno_Renamed = value
        End Set
    End Property
    ''' <summary>
    ''' Each call builds a new instance with the value unchanged, the same as calling New directly.
    ''' </summary>
    Public Shared Function Kreiraj(Vrijednost As Decimal) As RecordMoj
        Return New RecordMoj(Vrijednost)
    End Function
    Public Sub New(ulaz As Decimal)
        zatvoreno_Renamed = ulaz
    End Sub
End Class
