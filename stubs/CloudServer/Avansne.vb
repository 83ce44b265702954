' Stand-in cloud server: the service advance invoices (FU page). An advance invoice is a service invoice (kind 21) whose
' kind of invoice (RMZ_PodVD, FUFaktureForm's ComboVrstaFakture) is "Avansna faktura"; its reversal, which the
' program makes itself (ALServisStornoAvansneFakture: a copy with the lines negated), carries the same kind and the
' father id -14. An advance invoice holds its reversal's id in its RMZ_OTAC_ID (0 while none, ALAvansneFakturePovezivanje):
' OznaciAvansnuFakturuStorniranom and the link (Servis_Avansne_Fakture_Povezivanje_Povezi) set it, the release
' (_Oslobodi) clears it. The lists: the advance invoices to reverse (Servis_Strono_Avansne_Fakture_PopulateDG, those
' holding none), all advance invoices (_Povezivanje_0, POVEZANA "Da"/"Ne"), the reversal of an id (_1) and the reversals
' no advance invoice holds (_2); each with its buyer's name and its amount (IZNOS: its lines' net and VAT).
Partial Public Class Store

    Private Const AvansnaFaktura As String = "Avansna faktura"

    ''' <summary>The answer of an advance invoices' operation, or Nothing for any other operation.</summary>
    Private Function AvansneFakture(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Select Case op.Name
            Case "OznaciAvansnuFakturuStorniranom", "Servis_Avansne_Fakture_Povezivanje_Povezi", "Servis_Avansne_Fakture_Povezivanje_Oslobodi"
                Dim id = CInt(If(op.Name.StartsWith("Oznaci"), ulaz("AvansnaID"), ulaz("ZagID")))
                SyncLock _lock
                    Dim z = AvansneZaglavlja(firma).FirstOrDefault(Function(r) CInt(r("RMZ_ID")) = id)
                    If z IsNot Nothing Then z("RMZ_OTAC_ID") = If(op.Name.EndsWith("Oslobodi"), 0, CInt(If(op.Name.StartsWith("Oznaci"), ulaz("NovaStornoID"), ulaz("OtacID"))))
                End SyncLock
                ' The mark answers nothing; the link and the release an empty message.
                Return If(op.Name.StartsWith("Oznaci"), New Dictionary(Of String, Object), New Dictionary(Of String, Object) From {{"", ""}})
            Case "Servis_Strono_Avansne_Fakture_PopulateDG", "Servis_Avansne_Fakture_Povezivanje_0", "Servis_Avansne_Fakture_Povezivanje_1", "Servis_Avansne_Fakture_Povezivanje_2"
                Dim kolone = If(op.Name.StartsWith("Servis_Strono"), {"RMZ_ID", "RMZ_DOK", "RMZ_DATDOK", "RMZ_PARTNER", "P_NAZIV", "RMZ_OBRJED", "RMZ_VN", "RMZ_NALOG", "RMZ_DATNALOG", "IZNOS"},
                                {"RMZ_ID", "RMZ_DOK", "RMZ_DATDOK", "RMZ_PARTNER", "P_NAZIV", "POVEZANA", "IZNOS", "RMZ_OTAC_ID"})
                Dim t As New DataTable("Avansne")
                For Each k In kolone
                    t.Columns.Add(k, If(k = "RMZ_ID" OrElse k = "RMZ_OTAC_ID", GetType(Integer), If(k = "RMZ_DATDOK" OrElse k = "RMZ_DATNALOG", GetType(Date), If(k = "IZNOS", GetType(Decimal), GetType(String)))))
                Next
                SyncLock _lock
                    Dim zaglavlja = AvansneZaglavlja(firma)
                    Dim otac = Function(r As DataRow) If(IsDBNull(r("RMZ_OTAC_ID")), 0, CInt(r("RMZ_OTAC_ID")))
                    Dim avansne = zaglavlja.Where(Function(r) otac(r) <> -14).ToList()
                    Dim odabrane As IEnumerable(Of DataRow)
                    Select Case op.Name
                        Case "Servis_Strono_Avansne_Fakture_PopulateDG" : odabrane = avansne.Where(Function(r) otac(r) = 0)
                        Case "Servis_Avansne_Fakture_Povezivanje_0" : odabrane = avansne
                        Case "Servis_Avansne_Fakture_Povezivanje_1" : odabrane = zaglavlja.Where(Function(r) otac(r) = -14 AndAlso CInt(r("RMZ_ID")) = CInt(ulaz("OtacID")))
                        Case Else : odabrane = zaglavlja.Where(Function(r) otac(r) = -14 AndAlso Not avansne.Any(Function(a) otac(a) = CInt(r("RMZ_ID"))))
                    End Select
                    Dim stavke = RobnaTabela(Kept(firma, "Robno", True), "tblRMSta")
                    Dim iznos = Function(r As DataRow, k As String) If(IsDBNull(r(k)), 0D, CDec(r(k)))
                    For Each z In odabrane
                        Dim v = Function(k As String) If(z.Table.Columns.Contains(k), z(k), DBNull.Value)
                        Dim n = t.NewRow()
                        For Each k In kolone.Where(Function(x) z.Table.Columns.Contains(x))
                            n(k) = z(k)
                        Next
                        n("P_NAZIV") = Tekst(Red(firma, "Partneri", "P_SIFRA", v("RMZ_PARTNER")), "P_NAZIV")
                        n("IZNOS") = stavke.Select("RMZ_ID = " & CInt(z("RMZ_ID"))).Sum(Function(r) iznos(r, "RMS_IZLAZVPV") + iznos(r, "RMS_IZLAZPOREZV"))
                        If t.Columns.Contains("POVEZANA") Then n("POVEZANA") = If(otac(z) > 0, "Da", "Ne") : n("RMZ_OTAC_ID") = otac(z)
                        t.Rows.Add(n)
                    Next
                End SyncLock
                Dim odgovor As New DataSet("Grid")
                odgovor.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", odgovor}}
        End Select
        Return Nothing
    End Function

    ''' <summary>The kept service invoices (kind 21) whose kind of invoice is the advance invoice's: the advance invoices and their reversals.</summary>
    Private Function AvansneZaglavlja(firma As String) As List(Of DataRow)
        Dim zaglavlja = RobnaTabela(Kept(firma, "Robno", True), "tblRMZag")
        Return zaglavlja.Rows.Cast(Of DataRow)().Where(Function(r) Tekst(r, "RMZ_VD") = "21" AndAlso Tekst(r, "RMZ_PodVD") = AvansnaFaktura).ToList()
    End Function

End Class
