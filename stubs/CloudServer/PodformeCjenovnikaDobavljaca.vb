' Stand-in cloud server: the answers of the supplier price lists' screen (CjenDobavBeldeliaForm) and its min/max dialog
' (CjenDobavMinMax), worked out from the kept prices. Our price list of a warehouse
' (Refresh_SkladCijene_PripremniCjenovnik_Aktivni, the warehouse sent as Dobav): its kept active prices (family
' SkladCijene_Stream) with each article's name, unit and catalogue number, zipped as table tblSkladCijene_P; the
' min/max save (CD_PostavljanjeMinMax): each row's MINIMUM and MAXIMUM kept as SKC_MINKOL/SKC_MAXKOL of that warehouse's
' price of the article (SKLADISTE, SIFRA); the labels of chosen articles (PrintReports_Labele, the labels' dialog
' RMLabeleUpitnaForm with a list of articles): each article's name, unit, packing and prices in the warehouse.
Partial Public Class Store

    ''' <summary>The answer of one of the operations above, or Nothing for any other operation.</summary>
    Private Function Podforme7(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim s = Function(v As Object) Convert.ToString(v)
        Select Case op.Name
            Case "Refresh_SkladCijene_PripremniCjenovnik_Aktivni"
                Dim ds As New DataSet("tblSkladCijene_P")
                SyncLock _lock
                    Dim cijene = Kept(firma, "SkladCijene_Stream", False)
                    Dim t = If(cijene Is Nothing OrElse cijene.Tables.Count = 0, New DataTable(), cijene.Tables(0).Clone())
                    t.TableName = "tblSkladCijene_P"
                    For Each k In {"ART_NAZIV", "ART_JM", "ART_KATBR"}.Where(Function(x) Not t.Columns.Contains(x))
                        t.Columns.Add(k)
                    Next
                    Dim artikli = Redovi(Kept(firma, "Artikli", False))
                    For Each c In Redovi(cijene).Where(Function(r) s(r("SKC_SKLADISTE")) = s(ulaz("Dobav")) AndAlso {"true", "1"}.Contains(s(r("SKC_AKTIVNO")).ToLower()))
                        Dim n = t.NewRow()
                        n.ItemArray = c.ItemArray.Concat(Enumerable.Repeat(Of Object)(DBNull.Value, t.Columns.Count - c.ItemArray.Length)).ToArray()
                        Dim a = artikli.FirstOrDefault(Function(x) s(x("ART_SIFRA")) = s(c("SKC_SIFRA")))
                        If a IsNot Nothing Then
                            For Each k In {"ART_NAZIV", "ART_JM", "ART_KATBR"}.Where(Function(x) a.Table.Columns.Contains(x))
                                n(k) = a(k)
                            Next
                        End If
                        t.Rows.Add(n)
                    Next
                    ds.Tables.Add(t)
                End SyncLock
                Return New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", ds, VrstaOperacije.Citanje, Nothing)}}
            Case "CD_PostavljanjeMinMax"
                Dim minMax = CType(ulaz("DTMinMax"), DataTable)
                SyncLock _lock
                    Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", True))
                    For Each r As DataRow In minMax.Rows
                        For Each c In cijene.Where(Function(x) s(x("SKC_SKLADISTE")) = s(r("SKLADISTE")) AndAlso s(x("SKC_SIFRA")) = s(r("SIFRA")))
                            c("SKC_MINKOL") = r("MINIMUM") : c("SKC_MAXKOL") = r("MAXIMUM")
                        Next
                    Next
                End SyncLock
                Dim ds As New DataSet("MinMax") : ds.Tables.Add(minMax.Copy())
                Return New Dictionary(Of String, Object) From {{"", Napravi(op.ReturnType, "Result", ds, VrstaOperacije.Snimanje, Nothing)}}
            Case "PrintReports_Labele"
                ' The labels of the chosen articles (the DT sent: SKC_SIFRA and the article's till PLU): one row each in
                ' RobnoTablica, the article's name, unit and packing and its wholesale and retail price in the warehouse
                ' sent (Sklad); no document, so no number, quantities or barcode.
                Dim t As New DataTable("RobnoTablica")
                For Each k In {"RMS_SIFRA", "RMZ_DOK", "RMZ_TKM", "ART_NAZIV", "ART_JM", "RMS_UNESENIBARKOD", "ART_PAKOVANJE", "ART_POS_PLUKASE", "RMS_VPC", "RMS_MPC", "RMS_ULAZ", "RMS_IZLAZ", "RMS_ZAVISNI_NIV"}
                    t.Columns.Add(k, If(k.StartsWith("RMS_") AndAlso k <> "RMS_SIFRA" AndAlso k <> "RMS_UNESENIBARKOD" OrElse k = "ART_PAKOVANJE", GetType(Decimal), If(k = "ART_POS_PLUKASE", GetType(Integer), GetType(String))))
                Next
                Dim izvor = CType(ulaz("DSSource"), DataSet)
                SyncLock _lock
                    Dim artikli = Redovi(Kept(firma, "Artikli", False))
                    Dim cijene = Redovi(Kept(firma, "SkladCijene_Stream", False))
                    For Each r As DataRow In If(izvor Is Nothing OrElse izvor.Tables.Count = 0, New List(Of DataRow), izvor.Tables(0).Rows.Cast(Of DataRow)().ToList())
                        Dim a = artikli.FirstOrDefault(Function(x) s(x("ART_SIFRA")) = s(r("SKC_SIFRA")))
                        Dim c = cijene.FirstOrDefault(Function(x) s(x("SKC_SKLADISTE")) = s(ulaz("Sklad")) AndAlso s(x("SKC_SIFRA")) = s(r("SKC_SIFRA")))
                        If a Is Nothing OrElse c Is Nothing Then Continue For
                        Dim broj = Function(v As Object) If(IsDBNull(v) OrElse s(v) = "", 0D, CDec(v))
                        Dim pak = If(a.Table.Columns.Contains("ART_PAKOVANJE"), broj(a("ART_PAKOVANJE")), 0D)
                        t.Rows.Add(a("ART_SIFRA"), " ", " ", a("ART_NAZIV"), a("ART_JM"), "", If(pak = 0D, 1D, pak), r("PLU"), broj(c("SKC_CIJENABEZ")), broj(c("SKC_CIJENASA")), 0D, 0D, 0D)
                    Next
                End SyncLock
                Dim ds As New DataSet("RMIzvjestaji1") : ds.Tables.Add(t)
                Return New Dictionary(Of String, Object) From {{"", ds}, {"sMessage", ""}}
        End Select
        Return Nothing
    End Function

End Class
