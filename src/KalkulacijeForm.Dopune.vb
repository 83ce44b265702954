' Members of KalkulacijeForm that its other pieces use but none declares.

Partial Public Class KalkulacijeForm

    Public Delegate Sub ToDoDelegat()

End Class
