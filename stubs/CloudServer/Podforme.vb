' Stand-in cloud server: the answers of the goods documents' sub-dialogs, worked out from the documents Roba.vb keeps.
' Several lines at once (Fakture_ImportDS_Excel_Simple): each code and quantity sent becomes a line of the invoice with
' its price, discount and the article's tariff; an invoice's instalment plan (Fakture_OP_Kreiraj, _PopulateGrid,
' _Obrisi): the number of instalments from the first date monthly, equal parts of the total (or of the amount without
' tax, the tax all in the first instalment), the last taking the rounding; nothing is marked paid. A calculation's price
' check (KontrolaCijena_PopulateGrid): its lines' prices against the warehouse's price list. A wholesale line's retail
' calculation (KalkMP_Grid, and the DTMP table its save sends): per retail warehouse, kept for the line and set as its prices.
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
            Case "KalkMP_Grid"
                ' A wholesale line's retail calculation: the retail warehouses' rows kept for the line, else one for each retail
                ' warehouse (kind 2) from its price list's retail price of the code, on the base sent (the margin worked back
                ' from that price, no dependent costs, as the dialog works back a typed price).
                Dim t As New DataTable("KalkMP")
                t.Columns.Add("SKL_ID", GetType(Integer)) : t.Columns.Add("SKL_NAZIV")
                For Each k In {"KMP_OSNOVICA", "KMP_ZAV_POSTO", "KMP_MAR_POSTO", "KMP_VPC", "KMP_POREZ", "KMP_MPC"}
                    t.Columns.Add(k, GetType(Decimal))
                Next
                t.Columns.Add("FFLAG", GetType(Integer))
                Dim osnovica = CDec(ulaz("Osnovica")), posto = CDec(ulaz("PorezPos")), sifra = Convert.ToString(ulaz("Sifra"))
                Dim pamti = Kept(firma, "KalkMP", False)
                Dim svoji = If(pamti Is Nothing OrElse pamti.Tables.Count = 0, New DataRow() {}, pamti.Tables(0).Select("RMS_ID = " & CInt(ulaz("StaID"))))
                Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", False))
                For Each s In Redovi(Kept(firma, "Sklad", False)).Where(Function(x) Convert.ToString(x("SKL_VRSTA_SKLADISTA")) = "2")
                    Dim id = CInt(s("SKL_ID"))
                    Dim bio = svoji.FirstOrDefault(Function(x) CInt(x("SKL_ID")) = id)
                    If bio IsNot Nothing Then
                        t.Rows.Add(id, s("SKL_NAZIV"), bio("KMP_OSNOVICA"), bio("KMP_ZAV_POSTO"), bio("KMP_MAR_POSTO"), bio("KMP_VPC"), bio("KMP_POREZ"), bio("KMP_MPC"), 0)
                        Continue For
                    End If
                    Dim c = cijene.FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = CStr(id) AndAlso Convert.ToString(x("SKC_SIFRA")) = sifra)
                    Dim mpc = If(c Is Nothing OrElse IsDBNull(c("SKC_CIJENASA")), 0D, CDec(Val(Convert.ToString(c("SKC_CIJENASA")).Replace(",", "."))))
                    Dim porez = Math.Round(mpc * posto / (posto + 100), 10)
                    t.Rows.Add(id, s("SKL_NAZIV"), osnovica, 0D, If(osnovica = 0, 0D, Math.Round((mpc - porez - osnovica) / osnovica * 100, 2)), mpc - porez, porez, mpc, 0)
                Next
                Dim pogled As New DataSet("KalkMP")
                pogled.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", pogled}, {"sMessage", ""}}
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

    ''' <summary>A calculation line's save with its retail calculation (table DTMP of what it sends): each retail warehouse's row
    ''' is kept for the line (family KalkMP) and its prices become that warehouse's price list prices of the line's code.</summary>
    Private Sub KalkMPCijene(firma As String, red As DataRow, ulaz As Dictionary(Of String, Object))
        Dim mp = ulaz.Values.OfType(Of DataSet)().Select(Function(x) x.Tables("DTMP")).FirstOrDefault(Function(x) x IsNot Nothing)
        If mp Is Nothing OrElse Not red.Table.Columns.Contains("RMS_SIFRA") Then Exit Sub
        SyncLock _lock
            Dim pamti = Kept(firma, "KalkMP", True)
            If pamti.Tables.Count = 0 Then
                Dim nova = mp.Clone()
                nova.TableName = "tblKalkMP"
                nova.Columns.Add("RMS_ID", GetType(Integer))
                pamti.Tables.Add(nova)
            End If
            Dim cijene = Kept(firma, "SkladCijene_Stream", True)
            For Each r As DataRow In mp.Rows
                For Each star In pamti.Tables(0).Select("RMS_ID = " & CInt(red(0)) & " AND SKL_ID = " & CInt(r("SKL_ID")))
                    pamti.Tables(0).Rows.Remove(star)
                Next
                Dim k = pamti.Tables(0).NewRow()
                For Each c As DataColumn In mp.Columns
                    k(c.ColumnName) = r(c)
                Next
                k("RMS_ID") = red(0)
                pamti.Tables(0).Rows.Add(k)
                If cijene.Tables.Count = 0 Then Continue For
                Dim t = cijene.Tables(0)
                Dim c2 = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = Convert.ToString(r("SKL_ID")) AndAlso Convert.ToString(x("SKC_SIFRA")) = Convert.ToString(red("RMS_SIFRA")))
                If c2 Is Nothing Then
                    c2 = t.NewRow() : c2("SKC_SKLADISTE") = r("SKL_ID") : c2("SKC_SIFRA") = red("RMS_SIFRA") : t.Rows.Add(c2)
                End If
                c2("SKC_CIJENASA") = If(t.Columns("SKC_CIJENASA").DataType Is GetType(String), CDec(r("KMP_MPC")).ToString(Globalization.CultureInfo.InvariantCulture), r("KMP_MPC"))
                c2("SKC_CIJENABEZ") = If(t.Columns("SKC_CIJENABEZ").DataType Is GetType(String), CDec(r("KMP_VPC")).ToString(Globalization.CultureInfo.InvariantCulture), r("KMP_VPC"))
            Next
        End SyncLock
    End Sub

End Class
