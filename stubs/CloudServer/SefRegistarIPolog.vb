' Stand-in cloud server: a hotel safe deposit's print (CloudHotel Safe_Print): the kept deposit (family Safe, as Safe_Save
' keeps it) whose ID is the SafID sent, in table SefSingle, its guest (PartnerID) also as Partner, the name the report binds.
' The register of fiscal devices (CloudAlati Fiskalizacija_Snimi / Fiskalizacija_PopulateGRID): a save keeps the device under
' the grid's column names (as the screen's own edit path writes them back: PARTNER, IBFU, MJESTO, UGOVOR, DAT_FIS, DAT_DEF,
' STATUS, NAPOMENA, RBRP, SERVISNAPOMENA, SERVISDATUM, PRIORITET), the partner's name (P_NAZIV) from the kept partners and
' the time of the save (DATUM_VRIJEME); ID -1 is a new device (next ID, given back), another ID replaces that device's values.
' The grid's read gives the kept devices. USERNAME, G_GRADIME and the TEH_* columns are left empty (their source is not told).

Partial Public Class Store

    ''' <summary>The answer of Safe_Print, or Nothing for any other operation.</summary>
    Private Function Ostalo2(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If op.Name = "Fiskalizacija_Snimi" OrElse op.Name = "Fiskalizacija_PopulateGRID" Then Return FiskalniRegistar(op, firma, ulaz)
        If op.Contract <> "ICloudHotel" OrElse op.Name <> "Safe_Print" Then Return Nothing
        Dim ispis As New DataSet("Safe")
        SyncLock _lock
            Dim ds = Kept(firma, "Safe", False)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Columns.Contains("ID") Then
                Dim t = ds.Tables(0).Clone()
                t.TableName = "SefSingle"
                For Each r In ds.Tables(0).Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("ID")) = Convert.ToString(ulaz("SafID")))
                    t.ImportRow(r)
                Next
                If Not t.Columns.Contains("Partner") AndAlso t.Columns.Contains("PartnerID") Then
                    t.Columns.Add("Partner", GetType(String))
                    For Each r As DataRow In t.Rows
                        r("Partner") = r("PartnerID")
                    Next
                End If
                ispis.Tables.Add(t)
            End If
        End SyncLock
        Return New Dictionary(Of String, Object) From {{"", ispis}}
    End Function

    Private Function FiskalniRegistar(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim odgovor As New Dictionary(Of String, Object) From {{"sMessage", ""}}
        SyncLock _lock
            Dim ds = Kept(firma, "FiskalniRegistar", True)
            If ds.Tables.Count = 0 Then
                Dim n = ds.Tables.Add("FiskalniRegistar")
                n.Columns.Add("ID", GetType(Integer))
                For Each k In {"PARTNER", "P_NAZIV", "IBFU", "MJESTO", "UGOVOR", "STATUS", "NAPOMENA", "USERNAME", "RBRP", "SERVISNAPOMENA", "PRIORITET"}
                    n.Columns.Add(k, GetType(String))
                Next
                For Each k In {"DAT_FIS", "DAT_DEF", "SERVISDATUM", "DATUM_VRIJEME"}
                    n.Columns.Add(k, GetType(Date))
                Next
            End If
            Dim t = ds.Tables(0)
            If op.Name = "Fiskalizacija_PopulateGRID" Then
                Dim lista As New DataSet("Fiskalizacija")
                lista.Tables.Add(t.Copy())
                odgovor("") = lista
                Return odgovor
            End If
            Dim id = CInt(ulaz("ID"))
            Dim r = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) CInt(x("ID")) = id)
            If r Is Nothing Then
                r = t.NewRow()
                r("ID") = If(t.Rows.Count = 0, 1, t.Rows.Cast(Of DataRow)().Max(Function(x) CInt(x("ID"))) + 1)
                t.Rows.Add(r)
            End If
            For Each par In {"Partner", "IBFU", "Mjesto", "Ugovor", "Status", "Napomena", "RBRP", "ServisNapomena", "Prioritet"}
                r(par.ToUpperInvariant()) = Convert.ToString(ulaz(par))
            Next
            Dim datum = Function(k As String) If(ulaz(k) Is Nothing OrElse CDate(ulaz(k)) = Date.MinValue, CObj(DBNull.Value), ulaz(k))
            r("DAT_FIS") = datum("DatumFis") : r("DAT_DEF") = datum("DatumDef") : r("SERVISDATUM") = datum("ServisDatum")
            r("P_NAZIV") = Tekst(Red(firma, "Partneri", "P_SIFRA", ulaz("Partner")), "P_NAZIV")
            r("DATUM_VRIJEME") = Now
            odgovor("") = CInt(r("ID"))
        End SyncLock
        Return odgovor
    End Function

End Class
