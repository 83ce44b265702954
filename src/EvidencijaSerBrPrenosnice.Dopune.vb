' Members of EvidencijaSerBrPrenosnice that its code uses but does not declare.

Partial Public Class EvidencijaSerBrPrenosnice

    ''' <summary>Decimal zero, for quantities.</summary>
    Private Const decNula As Decimal = 0D

End Class
