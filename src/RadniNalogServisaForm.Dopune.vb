' Members of RadniNalogServisaForm that its other pieces use but none declares.

Partial Public Class RadniNalogServisaForm

    ''' <summary>Where a goods document is saved from, as the save classes' iTip takes it.</summary>
    Friend NotInheritable Class RMSource
        Friend Enum TipRM As Byte
            ''' <summary>
            ''' The service work order: the form's other header save (RadniNalogServisaForm.Ispis.vb)
            ''' gives classRMSnimiZagAsync iTip 0.
            ''' </summary>
            RadniNalogServisa = 0
        End Enum
    End Class

End Class
