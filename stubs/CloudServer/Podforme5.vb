' Stand-in cloud server: the answers of the calculations' sub-dialogs, worked out from the kept rows. The mobile readers'
' lines (Kalkulacije_MobilniCitaci, DTStavke: PARTNER, BARKOD, KOL): each barcode's article (the kept barcodes, family
' BarKode) becomes a line of the calculation ZagID with that quantity in (RMS_ULAZ) and the barcode as entered; the
' barcodes no article has are the answer's text. A partner's short info (PartnerKratkiInfo): the debit and credit of its
' kept ledger lines (GKStavke) on customer accounts (kDug, kPot; K_TIPKONTA 152) and on supplier accounts (dDug, dPot; 153).
Partial Public Class Store

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Podforme5(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim s = Function(v As Object) Convert.ToString(v)
        Select Case op.Name
            Case "Kalkulacije_MobilniCitaci"
                Dim nema As New List(Of String)
                SyncLock _lock
                    Dim ds = Kept(firma, "Robno", True)
                    Dim sta = RobnaTabela(ds, "tblRMSta")
                    Dim kodovi = Redovi(Kept(firma, "BarKode", False))
                    For Each r As DataRow In CType(ulaz("DTStavke"), DataTable).Rows
                        Dim bk = kodovi.FirstOrDefault(Function(x) s(x("ART_BARKOD")) = s(r("BARKOD")))
                        If bk Is Nothing Then nema.Add(s(r("BARKOD"))) : Continue For
                        Dim n = sta.NewRow()
                        n("RMS_ID") = NajveciId(ds) + 1 : n("RMZ_ID") = CInt(ulaz("ZagID")) : n("RMS_SIFRA") = bk("ART_SIFRA") : n("RMS_ULAZ") = CDec(r("KOL"))
                        If sta.Columns.Contains("RMS_UNESENIBARKOD") Then n("RMS_UNESENIBARKOD") = s(r("BARKOD"))
                        sta.Rows.Add(n)
                    Next
                End SyncLock
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"SMessgae", If(nema.Count = 0, "", "Ne postoje barkodovi:|" & String.Join("|", nema))}, {"odgovor", 0}})
            Case "PartnerKratkiInfo"
                Dim tipovi As New Dictionary(Of String, String)
                Dim zbir = Function(tip As String, kolona As String) Knjizenja(firma, tipovi).Where(Function(r) s(r("GKM_PARTNER")) = s(ulaz("Partner")) AndAlso
                                                                               If(tipovi.ContainsKey(s(r("GKM_KONTO"))), tipovi(s(r("GKM_KONTO"))), "") = tip).Sum(Function(r) Iznos(r, kolona))
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"Opis", ""}, {"kDug", zbir("152", "GKM_DUGUJE")}, {"kPot", zbir("152", "GKM_POTRAZUJE")},
                                                               {"dDug", zbir("153", "GKM_DUGUJE")}, {"dPot", zbir("153", "GKM_POTRAZUJE")}})
        End Select
        Return Nothing
    End Function

End Class
