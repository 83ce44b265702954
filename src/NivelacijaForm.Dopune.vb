' Members of NivelacijaForm that its other pieces use but none declares.

Partial Public Class NivelacijaForm

    ''' <summary>
    ''' The thread part of the header load: kind 6 (levelling and stock-taking headers) through
    ''' classRMAsync, which hands the table to PopulateGridZagPrekoKlaseCallBack. kx is the period
    ''' mode, kz and ky the two year fields of the box; they go to the service in the order
    ''' InventuraForm gives the same query (second year field first).
    ''' </summary>
    Private Sub PopulateGridZagPrekoKlaseAsync(ByVal kx As Int16, ByVal kz As Int16, ByVal ky As Int16)
        clAsync.PopulateGridZaglavlja(6, CStr(_Konto), CShort(_vrstaDokumenta), kx, ky, kz)
    End Sub

End Class
