' Members of RMLabeleReport3x4ED that its other pieces use but none declares.

Partial Public Class RMLabeleReport3x4ED

    ''' <summary>The document kinds (VD) the labels are printed for.</summary>
    Friend NotInheritable Class RacunarskaManagerVrstaDokumenta
        Friend Enum Dokument As Short
            ''' <summary>
            ''' The document whose label count is RMS_ZAVISNI_NIV, not the quantity: the sibling
            ''' label reports (RMLabeleReport3x8MX, RMLabeleReport13x5, RMLabeleReport13x5EUR2) make
            ''' the same test with VD = 72 (VrsteDokumenata.MaloprodajneNivelacije, which
            ''' NivelacijaForm hands to the label dialog).
            ''' </summary>
            Otpremnica = VrsteDokumenata.MaloprodajneNivelacije
        End Enum
    End Class

End Class
