' Stand-in cloud server: an invoice's link to the pro-forma it was made from (CloudRMPOS2.OznaciPredracunIzPOSa, sent by the
' till's classPOSKasa.PoveziPredracunIzPOSa): the pro-forma (PredRN) keeps the invoice's id (FaktID) in its RMZ_OTAC_ID, which
' the invoices-against-pro-formas control reads (FakturePredracuni_*, Kontrole.vb) and the till's open pro-formas (0) leave out.
Partial Public Class Store

    ''' <summary>The answer of the pro-forma's link, or Nothing for any other operation.</summary>
    Private Function PredracunFakture(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Name <> "OznaciPredracunIzPOSa" Then Return Nothing
        SyncLock _lock
            Dim z = RobnaTabela(Kept(firma, "Robno", True), "tblRMZag").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("RMZ_ID")) = CInt(ulaz("PredRN")))
            If z IsNot Nothing Then z("RMZ_OTAC_ID") = CInt(ulaz("FaktID"))
        End SyncLock
        ' A one-way call: nothing to answer.
        Return New Dictionary(Of String, Object)
    End Function

End Class
