' Stand-in cloud server: the posting of the incoming invoices (UlazneFaktureForm) into the general ledger, from what
' the program kept of them (family UF: the headers and the cost lines of UF_Snimi). The screen posts them through the
' goods documents' posting (Knjizenje_Robno) with their kind, 61 (the kind its list reads them by); a document sent
' so is an incoming invoice when its id and number are those of a kept invoice (else it is a calculation, answered
' as before). An invoice becomes ledger lines: each cost line's account (its service's ART_USLUGEPRIHOD, the account
' of income or cost) debited with the lines' amounts, the input VAT account (UF_KontoPretPorez_Snimi) with the
' deductible VAT, and the company's suppliers' account (KontoDobavljacBHPravno) credited with the gross, carrying the
' invoice's base (gross less both VATs) and deductible VAT for the KUF and the VAT return (Knjizenje.vb).
Partial Public Class Store

    ''' <summary>The answer of an incoming invoices' posting operation, or Nothing for any other operation.</summary>
    Private Function UlazneKnjizenje(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Select Case op.Name
            Case "UF_KontoPretPorez_Snimi"
                SyncLock _lock
                    Dim ds = Kept(firma, "UFKontoPretPorez", True)
                    If ds.Tables.Count = 0 Then ds.Tables.Add("Konto").Columns.Add("KONTO")
                    ds.Tables(0).Rows.Clear()
                    ds.Tables(0).Rows.Add(Convert.ToString(ulaz("KontoPretPorez")))
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "UF_KontoPretPorez_Load"
                Return New Dictionary(Of String, Object) From {{"", KontoPretporeza(firma)}}
            Case "UF_PovratNalogaGrid"
                ' The orders of the year (xPeriod) the incoming invoices were posted on.
                Dim t As New DataTable("Nalozi")
                t.Columns.Add("VN") : t.Columns.Add("NALOG") : t.Columns.Add("DATNALOG", GetType(Date))
                SyncLock _lock
                    Dim uf = Kept(firma, "UF", False)
                    If uf IsNot Nothing AndAlso uf.Tables.Contains("Knjizene") Then
                        For Each g In uf.Tables("Knjizene").Rows.Cast(Of DataRow)().Where(Function(r) CDate(r("RMZ_DATNALOG")).Year.ToString() = Convert.ToString(ulaz("xPeriod"))).
                                      GroupBy(Function(r) Tekst(r, "RMZ_VN") & "|" & Tekst(r, "RMZ_NALOG") & "|" & CDate(r("RMZ_DATNALOG")).ToString("s"))
                            t.Rows.Add(g.First()("RMZ_VN"), g.First()("RMZ_NALOG"), g.First()("RMZ_DATNALOG"))
                        Next
                    End If
                End SyncLock
                Dim ds As New DataSet("Nalozi")
                ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}}
            Case "BrisiNalog"
                ' An order deleted from the ledger (the take-back's BrisiNalog) gives its incoming invoices back to their
                ' list; its lines are removed as any order's (Store.vb).
                SyncLock _lock
                    Dim uf = Kept(firma, "UF", False)
                    If uf IsNot Nothing AndAlso uf.Tables.Contains("Knjizene") Then
                        For Each r In uf.Tables("Knjizene").Rows.Cast(Of DataRow)().Where(Function(x) Tekst(x, "RMZ_VN") = Convert.ToString(ulaz("VN")) AndAlso Tekst(x, "RMZ_NALOG") = Convert.ToString(ulaz("Nalog")) AndAlso
                                                                                              CDate(x("RMZ_DATNALOG")).Year = CInt(ulaz("Godina"))).ToList()
                            uf.Tables("Knjizene").Rows.Remove(r)
                        Next
                    End If
                End SyncLock
                Return Nothing
            Case "Knjizenje_Robno"
                If CInt(ulaz("VD")) <> 61 Then Return Nothing
                Dim dokumenti = CType(ulaz("DTKnjizi"), DataTable)
                Dim proknjizeni = dokumenti.Clone()
                SyncLock _lock
                    Dim uf = Kept(firma, "UF", False)
                    If uf Is Nothing OrElse Not uf.Tables.Contains("Zaglavlja") Then Return Nothing
                    For Each d As DataRow In dokumenti.Rows
                        Dim z = uf.Tables("Zaglavlja").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("RMZ_ID")) = CInt(d("ID")) AndAlso Tekst(r, "RMZ_DOK") = Tekst(d, "DOK"))
                        If z Is Nothing Then Continue For
                        ProknjiziUlaznu(firma, uf, z, Convert.ToString(ulaz("VN")), Convert.ToString(ulaz("Nalog")), CDate(ulaz("DatumNaloga")), Convert.ToString(ulaz("Opis")))
                        proknjizeni.ImportRow(d)
                    Next
                End SyncLock
                If proknjizeni.Rows.Count = 0 Then Return Nothing
                ' The posted invoices go back; the screen takes them off its list.
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"retDS", proknjizeni}, {"sMessage", ""}})
        End Select
        Return Nothing
    End Function

    ''' <summary>The input VAT account kept by UF_KontoPretPorez_Snimi ("" while none is).</summary>
    Private Function KontoPretporeza(firma As String) As String
        SyncLock _lock
            Dim ds = Kept(firma, "UFKontoPretPorez", False)
            If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then Return ""
            Return Convert.ToString(ds.Tables(0).Rows(0)("KONTO"))
        End SyncLock
    End Function

    ''' <summary>Whether a kept incoming invoice (header id) is posted (table Knjizene of family UF).</summary>
    Private Shared Function UlaznaProknjizena(uf As DataSet, id As Object) As Boolean
        Return uf.Tables.Contains("Knjizene") AndAlso uf.Tables("Knjizene").Rows.Cast(Of DataRow)().Any(Function(r) CInt(r("RMZ_ID")) = CInt(id))
    End Function

    ''' <summary>Posts one kept incoming invoice (header z of family uf) on the order and marks it posted.</summary>
    Private Sub ProknjiziUlaznu(firma As String, uf As DataSet, z As DataRow, vn As String, nalog As String, datNalog As Date, opis As String)
        Dim id = CInt(z("RMZ_ID"))
        Dim gk = Kept(firma, "GKStavke", True).Tables(0)
        Dim firmaRed = Red(firma, "MojaFirma", Nothing, Nothing)
        Dim sljedeci = gk.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("GKM_ID"))).DefaultIfEmpty(0).Max()
        Dim iznos = Function(r As DataRow, k As String) If(IsDBNull(r(k)), 0D, CDec(r(k)))
        Dim partner = Tekst(z, "RMZ_PARTNER")
        Dim dodaj = Function(konto As String, duguje As Decimal, potrazuje As Decimal) As DataRow
                        Dim n = gk.NewRow()
                        sljedeci += 1
                        n("GKM_ID") = sljedeci : n("GKM_VN") = vn : n("GKM_NALOG") = nalog : n("GKM_DATNALOG") = datNalog : n("GKM_GODINA") = CShort(datNalog.Year)
                        n("GKM_KONTO") = konto : n("GKM_PROTUKONTO") = "" : n("GKM_OBRJED") = Tekst(z, "RMZ_OBRJED") : n("GKM_PARTNER") = partner : n("GKM_GRADID") = 0
                        ' The supplier's invoice number is the document; the internal number (RMZ_DOK) the text when none is given.
                        n("GKM_OPIS") = If(opis <> "", opis, Tekst(z, "RMZ_DOK")) : n("GKM_DOK") = Tekst(z, "RMZ_DOKPRATECI") : n("GKM_DATDOK") = z("RMZ_DATDOK") : n("GKM_DPO") = z("RMZ_DPO")
                        n("GKM_DUGUJE") = duguje : n("GKM_POTRAZUJE") = potrazuje : n("GKM_SALDO") = duguje - potrazuje
                        n("GKM_PDVKNJIGA") = 0 : n("GKM_PDVOSNOVICAULAZ") = 0D : n("GKM_PDVOSNOVICAIZLAZ") = 0D : n("GKM_PDVIZNOS") = 0D : n("GKM_DPDV") = 0D
                        n("GKM_VRSTAUNOSA") = 0 : n("GKM_VEZNIID") = id : n("GKM_KNJIZENO") = True : n("GKM_DATUM_VRIJEME") = Date.Now
                        Dim k = Red(firma, "Konta", "K_KONTO", konto)
                        n("K_OPISKONTA") = Tekst(k, "K_OPISKONTA") : n("K_TIPKONTA") = Tekst(k, "K_TIPKONTA")
                        n("PARTNER") = Tekst(Red(firma, "Partneri", "P_SIFRA", partner), "P_NAZIV") : n("PROTUKONTO") = ""
                        gk.Rows.Add(n)
                        Return n
                    End Function
        Dim bruto = iznos(z, "RMZ_FAKIZNOS"), pdvDa = iznos(z, "RMZ_PDVDA"), pdvNe = iznos(z, "RMZ_PDVNE")
        For Each trosak In uf.Tables(1).Rows.Cast(Of DataRow)().Where(Function(r) CInt(r("RMZ_ID")) = id).GroupBy(Function(r) Tekst(Red(firma, "Artikli", "ART_SIFRA", r("SIFRA")), "ART_USLUGEPRIHOD"))
            dodaj(trosak.Key, trosak.Sum(Function(r) iznos(r, "IZNOS")), 0D)
        Next
        If pdvDa <> 0 Then dodaj(KontoPretporeza(firma), pdvDa, 0D)
        ' The supplier's line carries the invoice's VAT for the KUF.
        Dim dobavljac = dodaj(Tekst(firmaRed, "KontoDobavljacBHPravno"), 0D, bruto)
        dobavljac("GKM_PDVOSNOVICAULAZ") = bruto - pdvDa - pdvNe : dobavljac("GKM_PDVIZNOS") = pdvDa
        ' In the supplier's KUF book (P_PDVKNJIGAKUF), as the program's own imports book a supplier's line (GKImportKIF).
        dobavljac("GKM_PDVKNJIGA") = Val(Tekst(Red(firma, "Partneri", "P_SIFRA", partner), "P_PDVKNJIGAKUF"))
        If Not uf.Tables.Contains("Knjizene") Then
            Dim t = uf.Tables.Add("Knjizene")
            t.Columns.Add("RMZ_ID", GetType(Integer)) : t.Columns.Add("RMZ_VN") : t.Columns.Add("RMZ_NALOG") : t.Columns.Add("RMZ_DATNALOG", GetType(Date))
        End If
        uf.Tables("Knjizene").Rows.Add(id, vn, nalog, datNalog)
    End Sub

End Class
