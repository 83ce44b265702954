' Members of RMNarudzbeKupacaForm that its other pieces use but none declares.

Partial Public Class RMNarudzbeKupacaForm

    Public Delegate Sub ToDoDelegat()

End Class
