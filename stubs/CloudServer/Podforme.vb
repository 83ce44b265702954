' Stand-in cloud server: the answers of the goods documents' sub-dialogs, worked out from the documents Roba.vb keeps.
' Several lines at once (Fakture_ImportDS_Excel_Simple): each code and quantity sent becomes a line of the invoice with
' its price, discount and the article's tariff; an invoice's instalment plan (Fakture_OP_Kreiraj, _PopulateGrid,
' _Obrisi): the number of instalments from the first date monthly, equal parts of the total (or of the amount without
' tax, the tax all in the first instalment), the last taking the rounding; nothing is marked paid. A calculation's price
' check (KontrolaCijena_PopulateGrid): its lines' prices against the warehouse's price list.
Partial Public Class Store

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Podforme(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Select Case op.Name
            Case "Fakture_ImportDS_Excel_Simple"
                Dim tarife = Redovi(Kept(firma, "Tarife", False))
                Dim artikli = Redovi(Kept(firma, "Artikli", False))
                SyncLock _lock
                    Dim ds = Kept(firma, "Robno", True)
                    Dim stavke = RobnaTabela(ds, "tblRMSta")
                    For Each r As DataRow In CType(ulaz("DS"), DataSet).Tables(0).Rows
                        Dim sifra = CStr(r("SIFRA"))
                        Dim a = artikli.FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = sifra)
                        Dim tarifa = If(a Is Nothing, "", Convert.ToString(a("ART_TARIFA")))
                        Dim t = tarife.FirstOrDefault(Function(x) Convert.ToString(x("TAR_BROJ")) = tarifa)
                        Dim posto = If(t Is Nothing, 0D, CDec(Val(t("TAR_POSTO"))))
                        Dim kol = CDec(Val(r("KOL"))), popust = CDec(Val(r("POPUSTPOS")))
                        ' A retail warehouse (VS 2) sends the price with tax, any other the price without.
                        Dim vpc = CDec(Val(r("CIJENA"))) / If(CInt(ulaz("VS")) = 2, 1 + posto / 100, 1D)
                        Dim vpv = Math.Round(kol * vpc * (1 - popust / 100), 2)
                        Dim n = stavke.NewRow()
                        n(0) = NajveciId(ds) + 1 : n("RMZ_ID") = CInt(ulaz("uZagID")) : n("RMS_SIFRA") = sifra : n("RMS_IZLAZ") = kol
                        n("RMS_VPC") = vpc : n("RMS_MPC") = Math.Round(vpc * (1 + posto / 100), 2) : n("RMS_POPUSTPOS") = popust : n("RMS_TARIFA") = tarifa : n("RMS_POREZPOS") = posto
                        n("RMS_IZLAZVPV") = vpv : n("RMS_IZLAZPOREZV") = Math.Round(vpv * posto / 100, 2) : n("RMS_IZLAZMPV") = vpv + Math.Round(vpv * posto / 100, 2)
                        stavke.Rows.Add(n)
                    Next
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", ""}}
            Case "KontrolaCijena_PopulateGrid"
                ' A calculation's price check: each line's prices against its warehouse's price list (Cjen), the differences
                ' line less list (FC against the list's purchase price, the last one kept: VPCNETOZadnja).
                Dim t As New DataTable("Stavke")
                For Each k In {"RMZ_ID", "RMZ_DOK", "RMS_SIFRA", "ART_KATBR", "ART_NAZIV", "ART_GRUPA", "AGP_NAZIV", "ART_RANG"}
                    t.Columns.Add(k)
                Next
                For Each k In {"RMS_ULAZ", "RMS_FC", "VPCNETOZadnja", "RazlikaNC", "RMS_VPC", "SKC_CIJENABEZ", "RazlikaVPC", "RMS_MPC", "SKC_CIJENASA", "RazlikaMPC", "MINMARZA", "MarzaPosto"}
                    t.Columns.Add(k, GetType(Decimal))
                Next
                Dim artikli = Redovi(Kept(firma, "Artikli", False))
                Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", False))
                Dim broj = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)), 0D, CDec(Val(Convert.ToString(r(k)).Replace(",", "."))))
                Dim tekst = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k), "", Convert.ToString(r(k)))
                SyncLock _lock
                    Dim ds = Kept(firma, "Robno", True)
                    Dim zag = RobnaTabela(ds, "tblRMZag").Select("RMZ_ID = " & CInt(ulaz("ZagID"))).FirstOrDefault()
                    If zag IsNot Nothing Then
                        For Each s In RobnaTabela(ds, "tblRMSta").Select("RMZ_ID = " & CInt(ulaz("ZagID")))
                            Dim sifra = Convert.ToString(s("RMS_SIFRA"))
                            Dim a = artikli.FirstOrDefault(Function(x) tekst(x, "ART_SIFRA") = sifra)
                            Dim c = cijene.FirstOrDefault(Function(x) tekst(x, "SKC_SIFRA") = sifra AndAlso tekst(x, "SKC_SKLADISTE") = Convert.ToString(zag("RMZ_SKLADISTE")))
                            t.Rows.Add(zag("RMZ_ID"), zag("RMZ_DOK"), sifra, tekst(a, "ART_KATBR"), tekst(a, "ART_NAZIV"), tekst(a, "ART_GRUPA"), "", tekst(a, "ART_RANG"),
                                       broj(s, "RMS_ULAZ"), broj(s, "RMS_FC"), broj(c, "SKC_NC"), broj(s, "RMS_FC") - broj(c, "SKC_NC"), broj(s, "RMS_VPC"), broj(c, "SKC_CIJENABEZ"), broj(s, "RMS_VPC") - broj(c, "SKC_CIJENABEZ"),
                                       broj(s, "RMS_MPC"), broj(c, "SKC_CIJENASA"), broj(s, "RMS_MPC") - broj(c, "SKC_CIJENASA"), broj(c, "SKC_MINMARZA"), broj(s, "RMS_MARZA"))
                        Next
                    End If
                End SyncLock
                Dim pogled As New DataSet("Grid")
                pogled.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", pogled}, {"sErr", ""}}
            Case "Fakture_OP_Kreiraj", "Fakture_OP_PopulateGrid", "Fakture_OP_Obrisi"
                SyncLock _lock
                    Dim ds = Kept(firma, "OtplatniPlan", True)
                    If Not ds.Tables.Contains("tblOtplatniPlan") Then
                        Dim nova = ds.Tables.Add("tblOtplatniPlan")
                        nova.Columns.Add("FAO_ID", GetType(Integer)) : nova.Columns.Add("RMZ_ID", GetType(Integer)) : nova.Columns.Add("FAO_RBR", GetType(Integer))
                        nova.Columns.Add("FAO_DATUM", GetType(Date)) : nova.Columns.Add("FAO_RATA", GetType(Decimal)) : nova.Columns.Add("FAO_PLACENO", GetType(Decimal)) : nova.Columns.Add("RAZLIKA", GetType(Decimal))
                    End If
                    Dim t = ds.Tables("tblOtplatniPlan")
                    Dim zag = CInt(ulaz("RMZ_ID"))
                    If op.Name <> "Fakture_OP_PopulateGrid" Then
                        For Each r In t.Select("RMZ_ID = " & zag)
                            t.Rows.Remove(r)
                        Next
                    End If
                    If op.Name = "Fakture_OP_Kreiraj" Then
                        Dim broj = CInt(ulaz("BrojRata"))
                        If broj <= 0 Then Return New Dictionary(Of String, Object) From {{"", "ERR: BrojRata"}}
                        Dim pdvPrva = CShort(ulaz("PDVuPrvojRati")) = 1
                        Dim osnova = If(pdvPrva, CDec(ulaz("VPV")), CDec(ulaz("MPV")))
                        Dim rata = Math.Round(osnova / broj, 2)
                        For i = 1 To broj
                            Dim iznos = If(i = broj, osnova - rata * (broj - 1), rata) + If(pdvPrva AndAlso i = 1, CDec(ulaz("PDV")), 0D)
                            t.Rows.Add(NajveciId(ds) + 1, zag, i, CDate(ulaz("DatumPrveRate")).AddMonths(i - 1), iznos, 0D, iznos)
                        Next
                        Return New Dictionary(Of String, Object) From {{"", ""}}
                    End If
                    If op.Name = "Fakture_OP_Obrisi" Then Return New Dictionary(Of String, Object) From {{"", ""}}
                    Dim pogled As New DataSet("Grid")
                    Dim kopija = t.Clone()
                    For Each r In t.Select("RMZ_ID = " & zag, "FAO_RBR")
                        kopija.ImportRow(r)
                    Next
                    pogled.Tables.Add(kopija)
                    Return New Dictionary(Of String, Object) From {{"", pogled}}
                End SyncLock
        End Select
        Return Nothing
    End Function

End Class
