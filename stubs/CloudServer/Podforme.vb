' Stand-in cloud server: the answers of the goods documents' sub-dialogs, worked out from the documents Roba.vb keeps.
' Several lines at once (Fakture_ImportDS_Excel_Simple): each code and quantity sent becomes a line of the invoice with
' its price, discount and the article's tariff; an invoice's instalment plan (Fakture_OP_Kreiraj, _PopulateGrid,
' _Obrisi): the number of instalments from the first date monthly, equal parts of the total (or of the amount without
' tax, the tax all in the first instalment), the last taking the rounding; nothing is marked paid. A calculation's price
' check (KontrolaCijena_PopulateGrid): its lines' prices against the warehouse's price list. A wholesale line's retail
' calculation (KalkMP_Grid, and the DTMP table its save sends; KalkMP_Grid_Svi/_Snimi_Svi for several lines): per retail
' warehouse, kept for the line and set as its prices. A calculation's dependent costs (ZavisniPamti from Roba.vb's SaveZag;
' PopulateGridKalkZavisni, Artikal_ZavisniTroskoviNaKalkulaciji).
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
            Case "PopulateGridKalkZavisni", "Artikal_ZavisniTroskoviNaKalkulaciji"
                ' A calculation's dependent costs, kept from its header's save (ZavisniPamti): as its grid shows them, or per cost
                ' with the base a line's share is worked from (the header's net invoice value in KM and its VAT).
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"retDS", ZavisniKalkulacije(firma, CInt(ulaz("ZagID")), op.Name = "PopulateGridKalkZavisni")}, {"sMessage", ""}})
            Case "KalkMP_Grid_Svi", "KalkMP_Snimi_Svi"
                ' The retail calculation of a calculation's lines (those of the codes sent, 'A1','A2'; all when none): a row per
                ' line and retail warehouse, on the line's VPC (VrstaOsnovice 0) or NC (1), as KalkMP_Grid; its save keeps each row.
                If op.Name = "KalkMP_Snimi_Svi" Then
                    For Each r As DataRow In CType(ulaz("DS"), DataSet).Tables(0).Rows
                        KalkMPRed(firma, CInt(r("RMS_ID")), Convert.ToString(r("RMS_SIFRA")), CInt(r("KMP_SKLADISTE")), r)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", Nothing}, {"sMessage", ""}}
                End If
                Dim t As New DataTable("KalkMP")
                t.Columns.Add("RMS_ID", GetType(Integer)) : t.Columns.Add("KMP_SKLADISTE", GetType(Integer)) : t.Columns.Add("SKL_NAZIV") : t.Columns.Add("RMS_SIFRA") : t.Columns.Add("ART_NAZIV")
                For Each k In {"KMP_OSNOVICA", "KMP_ZAV_POSTO", "KMP_MAR_POSTO", "KMP_VPC", "KMP_POREZ", "KMP_MPC", "SKC_CIJENASA"}
                    t.Columns.Add(k, GetType(Decimal))
                Next
                t.Columns.Add("FFLAG", GetType(Integer))
                Dim niz = Convert.ToString(ulaz("NizArtikala")).Split(","c).Select(Function(x) x.Trim().Trim("'"c)).Where(Function(x) x <> "").ToList()
                Dim artikli = Redovi(Kept(firma, "Artikli", False))
                Dim tarife = Redovi(Kept(firma, "Tarife", False))
                Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", False))
                Dim pamti = Kept(firma, "KalkMP", False)
                Dim broj = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)), 0D, CDec(Val(Convert.ToString(r(k)).Replace(",", "."))))
                SyncLock _lock
                    Dim ds = Kept(firma, "Robno", True)
                    For Each s In RobnaTabela(ds, "tblRMSta").Select("RMZ_ID = " & CInt(ulaz("ZagID")))
                        Dim sifra = Convert.ToString(s("RMS_SIFRA"))
                        If niz.Count > 0 AndAlso Not niz.Contains(sifra) Then Continue For
                        Dim a = artikli.FirstOrDefault(Function(x) Convert.ToString(x("ART_SIFRA")) = sifra)
                        Dim tar = tarife.FirstOrDefault(Function(x) a IsNot Nothing AndAlso Convert.ToString(x("TAR_BROJ")) = Convert.ToString(a("ART_TARIFA")))
                        Dim posto = broj(tar, "TAR_POSTO")
                        Dim osnovica = broj(s, If(CInt(ulaz("VrstaOsnovice")) = 1, "RMS_NC", "RMS_VPC"))
                        For Each sk In Redovi(Kept(firma, "Sklad", False)).Where(Function(x) Convert.ToString(x("SKL_VRSTA_SKLADISTA")) = "2")
                            Dim id = CInt(sk("SKL_ID"))
                            Dim c = cijene.FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = CStr(id) AndAlso Convert.ToString(x("SKC_SIFRA")) = sifra)
                            Dim bio = If(pamti Is Nothing OrElse pamti.Tables.Count = 0, Nothing, pamti.Tables(0).Select("RMS_ID = " & CInt(s(0)) & " AND SKL_ID = " & id).FirstOrDefault())
                            If bio IsNot Nothing Then
                                t.Rows.Add(s(0), id, sk("SKL_NAZIV"), sifra, If(a Is Nothing, "", a("ART_NAZIV")), bio("KMP_OSNOVICA"), bio("KMP_ZAV_POSTO"), bio("KMP_MAR_POSTO"), bio("KMP_VPC"), bio("KMP_POREZ"), bio("KMP_MPC"), broj(c, "SKC_CIJENASA"), 0)
                                Continue For
                            End If
                            Dim mpc = broj(c, "SKC_CIJENASA")
                            Dim porez = Math.Round(mpc * posto / (posto + 100), 10)
                            t.Rows.Add(s(0), id, sk("SKL_NAZIV"), sifra, If(a Is Nothing, "", a("ART_NAZIV")), osnovica, 0D, If(osnovica = 0, 0D, Math.Round((mpc - porez - osnovica) / osnovica * 100, 2)), mpc - porez, porez, mpc, mpc, 0)
                        Next
                    Next
                End SyncLock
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
        For Each r As DataRow In mp.Rows
            KalkMPRed(firma, CInt(red(0)), Convert.ToString(red("RMS_SIFRA")), CInt(r("SKL_ID")), r)
        Next
    End Sub

    ''' <summary>One retail warehouse's row of a line's retail calculation: kept for the line, its prices set in the warehouse's price list.</summary>
    Private Sub KalkMPRed(firma As String, rmsId As Integer, sifra As String, skladiste As Integer, r As DataRow)
        SyncLock _lock
            Dim pamti = Kept(firma, "KalkMP", True)
            If pamti.Tables.Count = 0 Then
                Dim nova = pamti.Tables.Add("tblKalkMP")
                nova.Columns.Add("RMS_ID", GetType(Integer)) : nova.Columns.Add("SKL_ID", GetType(Integer))
                For Each k In {"KMP_OSNOVICA", "KMP_ZAV_POSTO", "KMP_MAR_POSTO", "KMP_VPC", "KMP_POREZ", "KMP_MPC"}
                    nova.Columns.Add(k, GetType(Decimal))
                Next
            End If
            For Each star In pamti.Tables(0).Select("RMS_ID = " & rmsId & " AND SKL_ID = " & skladiste)
                pamti.Tables(0).Rows.Remove(star)
            Next
            Dim k2 = pamti.Tables(0).NewRow()
            k2("RMS_ID") = rmsId : k2("SKL_ID") = skladiste
            For Each k In {"KMP_OSNOVICA", "KMP_ZAV_POSTO", "KMP_MAR_POSTO", "KMP_VPC", "KMP_POREZ", "KMP_MPC"}
                k2(k) = r(k)
            Next
            pamti.Tables(0).Rows.Add(k2)
            Dim cijene = Kept(firma, "SkladCijene_Stream", True)
            If cijene.Tables.Count = 0 Then Exit Sub
            Dim t = cijene.Tables(0)
            Dim c2 = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("SKC_SKLADISTE")) = CStr(skladiste) AndAlso Convert.ToString(x("SKC_SIFRA")) = sifra)
            If c2 Is Nothing Then
                c2 = t.NewRow() : c2("SKC_SKLADISTE") = skladiste : c2("SKC_SIFRA") = sifra : t.Rows.Add(c2)
            End If
            c2("SKC_CIJENASA") = If(t.Columns("SKC_CIJENASA").DataType Is GetType(String), CDec(r("KMP_MPC")).ToString(Globalization.CultureInfo.InvariantCulture), r("KMP_MPC"))
            c2("SKC_CIJENABEZ") = If(t.Columns("SKC_CIJENABEZ").DataType Is GetType(String), CDec(r("KMP_VPC")).ToString(Globalization.CultureInfo.InvariantCulture), r("KMP_VPC"))
        End SyncLock
    End Sub

    ''' <summary>A calculation's dependent costs (the table its header's save sends, KZ_TRO_ID...), kept for the header.</summary>
    Private Shared Sub ZavisniPamti(ds As DataSet, zaglavlje As DataRow, xDT As Object)
        Dim np = TryCast(xDT, DataTable)
        If np Is Nothing OrElse Not np.Columns.Contains("KZ_TRO_ID") Then Return
        If Not ds.Tables.Contains("tblRMZavisni") Then
            Dim nova = np.Clone()
            nova.TableName = "tblRMZavisni" : nova.PrimaryKey = Nothing
            ds.Tables.Add(nova)
        End If
        Dim t = ds.Tables("tblRMZavisni")
        Dim id = CInt(zaglavlje("RMZ_ID"))
        For Each r In t.Select("ZAG_ID = " & id)
            t.Rows.Remove(r)
        Next
        For Each r As DataRow In np.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            Dim n = t.NewRow()
            For Each c As DataColumn In np.Columns
                If t.Columns.Contains(c.ColumnName) Then n(c.ColumnName) = r(c)
            Next
            n("ZAG_ID") = id
            t.Rows.Add(n)
        Next
    End Sub

    Private Function ZavisniKalkulacije(firma As String, zagId As Integer, kaoGrid As Boolean) As DataTable
        Dim broj = Function(r As DataRow, k As String) If(r Is Nothing OrElse Not r.Table.Columns.Contains(k) OrElse IsDBNull(r(k)), 0D, CDec(r(k)))
        Dim vrste = Redovi(Kept(firma, "Troskovi", False))
        SyncLock _lock
            Dim ds = Kept(firma, "Robno", True)
            Dim troskovi = If(ds.Tables.Contains("tblRMZavisni"), ds.Tables("tblRMZavisni").Select("ZAG_ID = " & zagId), New DataRow() {})
            If kaoGrid Then
                Dim g = If(ds.Tables.Contains("tblRMZavisni"), ds.Tables("tblRMZavisni").Clone(), New DataTable())
                g.TableName = "Zavisni"
                If Not g.Columns.Contains("KZ_ID") Then g.Columns.Add("KZ_ID", GetType(Integer))
                For Each r In troskovi
                    g.ImportRow(r)
                Next
                Return g
            End If
            Dim zag = RobnaTabela(ds, "tblRMZag").Select("RMZ_ID = " & zagId).FirstOrDefault()
            Dim t As New DataTable("ZavisniTroskovi")
            t.Columns.Add("TRO_ID", GetType(Integer)) : t.Columns.Add("TRO_NAZIV") : t.Columns.Add("TRO_OSNOVICA") : t.Columns.Add("TRO_CARINA", GetType(Integer))
            For Each k In {"KZ_IZNOS", "KZ_PDV", "KZ_OSNOVICA_CARINA", "ZavIznos", "ZavPosto", "Masa", "Zapremina", "NetoFakturnaKM", "RMZ_PDVDA"}
                t.Columns.Add(k, GetType(Decimal))
            Next
            For Each r In troskovi
                Dim v = vrste.FirstOrDefault(Function(x) Convert.ToString(x("TRO_ID")) = Convert.ToString(r("KZ_TRO_ID")))
                Dim osnovice = If(v Is Nothing OrElse Not v.Table.Columns.Contains("TRO_OSNOVICA"), "", Convert.ToString(v("TRO_OSNOVICA")))
                ' The articles keep no gross mass or volume here: 0 (the program then gives the line the whole cost by mass or volume).
                t.Rows.Add(r("KZ_TRO_ID"), r("TRO_NAZIV"), osnovice, CInt(broj(r, "TRO_CARINA")), broj(r, "KZ_IZNOS"), broj(r, "KZ_PDV"), broj(r, "KZ_OSNOVICA_CARINA"), 0D, 0D, 0D, 0D, broj(zag, "RMZ_FAKIZNOS"), broj(zag, "RMZ_PDVDA"))
            Next
            Return t
        End SyncLock
    End Function

End Class
