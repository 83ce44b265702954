' Members of ExtraSingle that its other pieces use but none declares.

Partial Public Class ExtraSingle

    ''' <summary>The warehouse kinds the price list is opened for (CjenovnikForm.VrstaSkladista).</summary>
    Friend NotInheritable Class MagacinskaKartica
        Friend Enum VrstaSkladistaEnum As Byte
            ''' <summary>
            ''' The hotel's (mini-bar) warehouse: a retail one, as HotelFaktureForm invoices it
            ''' (VrsteSkladista.MaloprodajnoSkladiste) and ExtraSingle prices it (MPC).
            ''' </summary>
            Hotelski = VrsteSkladista.MaloprodajnoSkladiste
        End Enum
    End Class

End Class
