' Members of TouchPlacanjeForm that its code uses but none of its pieces declares.

Partial Public Class TouchPlacanjeForm

    ''' <summary>
    ''' The kind of document whose policy discounts PreracunSvihPopusta asks classPopust for, in the
    ''' place where the other screens pass the kind of warehouse. The till's bill is a retail
    ''' invoice, so it takes the retail column of the policies.
    ''' </summary>
    Private Enum eVrstaDokumenta
        Faktura = VrsteSkladista.MaloprodajnoSkladiste
    End Enum

End Class
