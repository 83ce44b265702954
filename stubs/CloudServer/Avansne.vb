' Stand-in cloud server: the service advance invoices (FU page). An advance invoice is a service invoice (kind 21) whose
' kind of invoice (RMZ_PodVD, FUFaktureForm's ComboVrstaFakture) is "Avansna faktura"; its reversal, which the
' program makes itself (ALServisStornoAvansneFakture: a copy with the lines negated), carries the same kind and the
' father id -14. The list of those to reverse (Servis_Strono_Avansne_Fakture_PopulateDG) gives the advance invoices
' not yet marked reversed (OznaciAvansnuFakturuStorniranom keeps the pair in family AvansneStornirane), each with its
' buyer's name and its amount (IZNOS: its lines' net and VAT).
Partial Public Class Store

    ''' <summary>The answer of an advance invoices' operation, or Nothing for any other operation.</summary>
    Private Function AvansneFakture(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Select Case op.Name
            Case "OznaciAvansnuFakturuStorniranom"
                SyncLock _lock
                    Dim ds = Kept(firma, "AvansneStornirane", True)
                    If ds.Tables.Count = 0 Then
                        Dim t = ds.Tables.Add("AvansneStornirane")
                        t.Columns.Add("AvansnaID", GetType(Integer)) : t.Columns.Add("StornoID", GetType(Integer))
                    End If
                    ds.Tables(0).Rows.Add(CInt(ulaz("AvansnaID")), CInt(ulaz("NovaStornoID")))
                End SyncLock
                Return New Dictionary(Of String, Object)
            Case "Servis_Strono_Avansne_Fakture_PopulateDG"
                Dim t As New DataTable("Avansne")
                For Each k In {"RMZ_ID", "RMZ_DOK", "RMZ_DATDOK", "RMZ_PARTNER", "P_NAZIV", "RMZ_OBRJED", "RMZ_VN", "RMZ_NALOG", "RMZ_DATNALOG", "IZNOS"}
                    t.Columns.Add(k, If(k = "RMZ_ID", GetType(Integer), If(k = "RMZ_DATDOK" OrElse k = "RMZ_DATNALOG", GetType(Date), If(k = "IZNOS", GetType(Decimal), GetType(String)))))
                Next
                SyncLock _lock
                    Dim robno = Kept(firma, "Robno", True)
                    Dim zaglavlja = RobnaTabela(robno, "tblRMZag"), stavke = RobnaTabela(robno, "tblRMSta")
                    Dim stornirane = Kept(firma, "AvansneStornirane", False)
                    Dim iznos = Function(r As DataRow, k As String) If(IsDBNull(r(k)), 0D, CDec(r(k)))
                    For Each z In zaglavlja.Rows.Cast(Of DataRow)().Where(Function(r) Tekst(r, "RMZ_VD") = "21" AndAlso Tekst(r, "RMZ_PodVD") = "Avansna faktura" AndAlso Tekst(r, "RMZ_OTAC_ID") <> "-14")
                        If stornirane IsNot Nothing AndAlso stornirane.Tables.Count > 0 AndAlso stornirane.Tables(0).Select("AvansnaID = " & CInt(z("RMZ_ID"))).Length > 0 Then Continue For
                        Dim linije = stavke.Select("RMZ_ID = " & CInt(z("RMZ_ID")))
                        Dim v = Function(k As String) If(z.Table.Columns.Contains(k), z(k), DBNull.Value)
                        t.Rows.Add(z("RMZ_ID"), v("RMZ_DOK"), v("RMZ_DATDOK"), v("RMZ_PARTNER"), Tekst(Red(firma, "Partneri", "P_SIFRA", v("RMZ_PARTNER")), "P_NAZIV"), v("RMZ_OBRJED"),
                                   v("RMZ_VN"), v("RMZ_NALOG"), v("RMZ_DATNALOG"), linije.Sum(Function(r) iznos(r, "RMS_IZLAZVPV") + iznos(r, "RMS_IZLAZPOREZV")))
                    Next
                End SyncLock
                Dim odgovor As New DataSet("Grid")
                odgovor.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", odgovor}}
        End Select
        Return Nothing
    End Function

End Class
