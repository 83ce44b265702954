' Stand-in cloud server: the print data of the contracts for work (SolreRel UgovoriOD_PrintObrazaca, the PDN, APR-1036,
' JS-3320, AUG-1031 and ASD-1032 forms): one row for each kept contract (family UgovoriOD) whose UG_ID is in the list
' sent, in table UgovorOD under the names the reports bind (UG_ prefix dropped, the amounts' IZNOS suffix dropped; no BROJ,
' which JS-3320 adds itself), with the partner's name and JIB as PartnerIme / PartnerJMB. Tip is not read (its kinds are named nowhere).
' A travel order's, a vehicle order's and a circular letter's print (CloudAlati PutniNalozi_Print, PutniVozila_Print,
' CirPisma_Print): the kept row of the family whose key (first column) is the ID sent, in the table the report reads.

Partial Public Class Store

    ' The print operations of one kept row: the family and the table the report reads.
    Private Shared ReadOnly IspisiReda As New Dictionary(Of String, String()) From {
        {"PutniNalozi_Print", {"PutniNalozi", "dtPutniNalozi"}}, {"PutniVozila_Print", {"PutniVozila", "dtPutniVozila"}}, {"CirPisma_Print", {"CirPisma", "CirkularnoPismo_DT"}}}

    ''' <summary>The answer of UgovoriOD_PrintObrazaca or of a print of one kept row, or Nothing for any other operation.</summary>
    Private Function IspisUgovoraOD(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If IspisiReda.ContainsKey(op.Name) Then
            Dim ispis As New DataSet(IspisiReda(op.Name)(0))
            SyncLock _lock
                Dim ds = Kept(firma, IspisiReda(op.Name)(0), False)
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                    Dim kopija = ds.Tables(0).Clone()
                    kopija.TableName = IspisiReda(op.Name)(1)
                    For Each r In ds.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x(0)) = Convert.ToString(ulaz("ID")))
                        kopija.ImportRow(r)
                    Next
                    ispis.Tables.Add(kopija)
                End If
            End SyncLock
            Dim odgovorReda As New Dictionary(Of String, Object) From {{"", ispis}}
            If op.Params.Any(Function(p) p.IsByRef) Then odgovorReda("sMessage") = ""
            Return odgovorReda
        End If
        If op.Name <> "UgovoriOD_PrintObrazaca" Then Return Nothing
        Dim t As New DataTable("UgovorOD")
        For Each k In {"ID", "VD", "ENTITET", "PARTNER", "OBRJED", "PartnerIme", "PartnerJMB", "PartnerAdresa", "NaslovIsplate", "OSNOVICAPOREZ2"}
            t.Columns.Add(k, If(k = "ID", GetType(Integer), If(k = "VD" OrElse k = "ENTITET", GetType(Short), GetType(String))))
        Next
        For Each k In {"BRUTOII", "PORN", "PORV", "PIO", "BRUTO", "OLAKSICA", "OSNOVICA", "ZDR", "OSNOVICAPOREZ", "POREZ", "NETO", "OSNOVICA2", "ZDR2", "PIO2", "POREZ2"}
            t.Columns.Add(k, GetType(Decimal))
        Next
        For Each k In {"DATUM", "DATUMDO", "DATUMISPLATE"}
            t.Columns.Add(k, GetType(Date))
        Next
        Dim ids = Convert.ToString(ulaz("sNiz")).Split(","c).Select(Function(x) x.Trim()).ToList()
        SyncLock _lock
            Dim ds = Kept(firma, "UgovoriOD", False)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                For Each u In ds.Tables(0).Rows.Cast(Of DataRow)().Where(Function(r) ids.Contains(Convert.ToString(r("UG_ID"))))
                    Dim n = t.NewRow()
                    For Each c As DataColumn In u.Table.Columns
                        Dim ime = c.ColumnName.Replace("UG_", "").Replace("IZNOS", "")
                        If ime = "DATUMZAVRSETKA" Then ime = "DATUMDO"
                        If c.ColumnName.StartsWith("UG_") AndAlso t.Columns.Contains(ime) AndAlso Not IsDBNull(u(c)) Then n(ime) = u(c)
                    Next
                    n("PartnerIme") = Tekst(u, "Partner")
                    n("PartnerJMB") = Tekst(Red(firma, "Partneri", "P_SIFRA", u("UG_PARTNER")), "P_JIB")
                    t.Rows.Add(n)
                Next
            End If
        End SyncLock
        Dim odgovor As New DataSet("PlateDataSet")
        odgovor.Tables.Add(t)
        Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
    End Function

End Class
