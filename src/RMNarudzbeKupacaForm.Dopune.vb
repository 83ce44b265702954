' Members of RMNarudzbeKupacaForm that its other pieces use but none declares.

Partial Public Class RMNarudzbeKupacaForm

    Public Delegate Sub ToDoDelegat()

    ''' <summary>The combo loading run through BeginInvoke (PopulateComboBoxova).</summary>
    Private Delegate Sub ComboDelegat()

End Class
