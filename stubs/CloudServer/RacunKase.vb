' Stand-in cloud server: a till's receipt header (CloudRMPOS SaveZag, Store.vb) is kept with the values the program sends
' in it (partner, receivable account, recipient, book, document kind and warehouse, ...), as Roba.vb keeps a goods
' document's header, under the id the server makes for it.
Partial Public Class Store

    ''' <summary>Keeps the receipt's header (the classRMZag sent) in the goods documents' headers with the id zag.</summary>
    Private Shared Sub ZaglavljeRacunaKase(ds As DataSet, ulaz As Dictionary(Of String, Object), zag As Integer)
        Dim o = ulaz.Values.FirstOrDefault(Function(v) v IsNot Nothing AndAlso v.GetType().Name = "classRMZag")
        Dim t = RobnaTabela(ds, "tblRMZag", If(o Is Nothing, Nothing, o.GetType()))
        Dim red = t.NewRow()
        If o IsNot Nothing Then
            For Each p In Polja(o.GetType())
                Dim v = p.GetValue(o)
                red(p.Name.Substring(4)) = If(v Is Nothing OrElse Date.MinValue.Equals(v), DBNull.Value, v)
            Next
        End If
        red("RMZ_ID") = zag
        t.Rows.Add(red)
    End Sub

    ''' <summary>
    ''' The fiscal receipt number a till got from its printer (CloudRM Fakture_UbaciBF) goes into the kept receipt header
    ''' FazID as its RMZ_BF.
    ''' </summary>
    Private Function BrojFiskalnogRacuna(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Name <> "Fakture_UbaciBF" Then Return Nothing
        SyncLock _lock
            Dim t = RobnaTabela(Kept(firma, "Robno", True), "tblRMZag")
            If Not t.Columns.Contains("RMZ_BF") Then t.Columns.Add("RMZ_BF")
            For Each r As DataRow In t.Select("RMZ_ID = " & CInt(ulaz("FazID")))
                r("RMZ_BF") = Convert.ToString(ulaz("BF"))
            Next
        End SyncLock
        Return New Dictionary(Of String, Object)
    End Function

End Class
