' Stand-in cloud server: a till's receipt made from a pro-forma (CloudRMServisi3 POS_RacuniIzPredracuna2, the till's
' classPOSKasa.RacunIzPredracunaPOS2): the kept pro-forma (kinds 31-33) of that number and warehouse gives its lines, each
' with its header's columns and its article's and partner's kept columns; no such pro-forma gives no table.
Partial Public Class Store

    ''' <summary>The answer of the receipt's pro-forma, or Nothing for any other operation.</summary>
    Private Function PredracunKase(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Name <> "POS_RacuniIzPredracuna2" Then Return Nothing
        Dim ds As New DataSet("Predracun")
        SyncLock _lock
            Dim robno = Kept(firma, "Robno", True)
            Dim z = RobnaTabela(robno, "tblRMZag").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Convert.ToString(r("RMZ_DOK")) = Convert.ToString(ulaz("Dok")) AndAlso
                Convert.ToString(r("RMZ_SKLADISTE")) = Convert.ToString(ulaz("Skladiste")) AndAlso {31, 32, 33}.Contains(CInt(r("RMZ_VD"))))
            If z IsNot Nothing Then
                Dim sta = RobnaTabela(robno, "tblRMSta")
                Dim t = sta.Clone() : t.TableName = "Racun"
                For Each c As DataColumn In z.Table.Columns
                    If Not t.Columns.Contains(c.ColumnName) Then t.Columns.Add(c.ColumnName, c.DataType)
                Next
                Dim dodaj = Sub(porodica As String, kljuc As String, vrijednost As Object, kolone As String())
                                Dim nadjen = Red(firma, porodica, kljuc, vrijednost)
                                For Each ime In kolone
                                    If Not t.Columns.Contains(ime) Then t.Columns.Add(ime)
                                    If nadjen IsNot Nothing AndAlso nadjen.Table.Columns.Contains(ime) Then t.Rows(t.Rows.Count - 1)(ime) = nadjen(ime)
                                Next
                            End Sub
                For Each s In sta.Rows.Cast(Of DataRow)().Where(Function(r) Not IsDBNull(r("RMZ_ID")) AndAlso CInt(r("RMZ_ID")) = CInt(z("RMZ_ID")))
                    Dim n = t.NewRow()
                    For Each c As DataColumn In sta.Columns : n(c.ColumnName) = s(c) : Next
                    For Each c As DataColumn In z.Table.Columns : n(c.ColumnName) = z(c) : Next
                    t.Rows.Add(n)
                    dodaj("Artikli", "ART_SIFRA", s("RMS_SIFRA"), {"ART_KATBR", "ART_NAZIV", "ART_POS_PLUKASE", "ART_JM", "ART_GRUPA"})
                    dodaj("Partneri", "P_SIFRA", z("RMZ_PARTNER"), {"P_NAZIV", "P_JIB", "P_PIB_LK", "P_ZIP", "G_GRADIME", "P_ULICA"})
                Next
                ds.Tables.Add(t)
            End If
        End SyncLock
        Dim ms As New IO.MemoryStream()
        ds.WriteXml(ms, XmlWriteMode.WriteSchema)
        Return Odgovor(op, New Dictionary(Of String, Object) From {{"data", If(ds.Tables.Count = 0, New Byte() {}, ms.ToArray())}, {"isZip", False}, {"sMessage", ""}})
    End Function

End Class
