' Stand-in cloud server: the fixed-asset journal (CloudGK *_Stalna). Its lines (SnimiStavku_Stalna, tblSSMaster, SSM_
' columns) are kept under the family "SSStavke", apart from the asset list (family Stalna); the journal's orders, the
' next order number of a kind and the orders' print come from those lines.
Partial Public Class Store

    ''' <summary>The journal's orders (PopulateTreeListView_Stalna), the next order number (GetZadnjiNalog_Stalna) or the orders' print (GK_SS_NaloziReport_Byte, kind 5); Nothing for the journal's other operations, which the kept family answers.</summary>
    Private Function SSDnevnik(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        SyncLock _lock
            Dim ds = Kept(firma, "SSStavke", False)
            Dim stavke = If(ds Is Nothing OrElse ds.Tables.Count = 0, New DataRow() {}, ds.Tables(0).Rows.Cast(Of DataRow)().ToArray())
            Select Case op.Name
                Case "PopulateTreeListView_Stalna"
                    Dim t As New DataTable("Nalozi")
                    t.Columns.Add("SSM_VN") : t.Columns.Add("SSM_NALOG") : t.Columns.Add("SSM_DATNALOG", GetType(Date)) : t.Columns.Add("SSM_GODINA", GetType(Short)) : t.Columns.Add("LokalniID")
                    ' The daily journal (iVrsta 0) holds the unposted orders; a year (2) or a month of a year (1) the posted ones.
                    For Each r In stavke.Where(Function(x) If(CShort(ulaz("iVrsta")) = 0, Not True.Equals(x("SSM_KNJIZENO")), True.Equals(x("SSM_KNJIZENO")) AndAlso CDate(x("SSM_DATNALOG")).Year = CInt(ulaz("iGodina")) AndAlso (CShort(ulaz("iVrsta")) = 2 OrElse CDate(x("SSM_DATNALOG")).Month = CInt(ulaz("iMjesec")))))
                        Dim godina = CShort(CDate(r("SSM_DATNALOG")).Year)
                        Dim kljuc = r("SSM_VN") & "-" & r("SSM_NALOG") & "-" & godina
                        If t.Select("LokalniID = '" & kljuc.Replace("'", "''") & "'").Length = 0 Then t.Rows.Add(r("SSM_VN"), r("SSM_NALOG"), r("SSM_DATNALOG"), godina, kljuc)
                    Next
                    Dim odgovor As New DataSet("Nalozi")
                    odgovor.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", odgovor}, {"sMessage", ""}}
                Case "GetZadnjiNalog_Stalna"
                    ' One more than the largest order number of the kind in the year, six digits as the program's own offline answer.
                    Dim broj = 0
                    For Each r In stavke.Where(Function(x) Convert.ToString(x("SSM_VN")) = Convert.ToString(ulaz("vrstaNaloga")) AndAlso CDate(x("SSM_DATNALOG")).Year = CInt(ulaz("UserGodina")))
                        Dim n As Integer
                        If Integer.TryParse(Convert.ToString(r("SSM_NALOG")), n) Then broj = Math.Max(broj, n)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", (broj + 1).ToString("000000")}, {"sMessage", ""}}
                Case "GK_SS_NaloziReport_Byte"
                    ' The print of the orders named 'VN-number-year' (comma-separated): their kept lines, zipped.
                    Dim kopija As New DataSet("Nalozi")
                    Dim t = If(ds Is Nothing OrElse ds.Tables.Count = 0, New DataTable("Nalozi"), ds.Tables(0).Clone())
                    For Each r In stavke.Where(Function(x) Convert.ToString(ulaz("xNalozi")).Contains("'" & Convert.ToString(x("SSM_VN")) & "-" & Convert.ToString(x("SSM_NALOG")) & "-" & CDate(x("SSM_DATNALOG")).Year & "'"))
                        t.ImportRow(r)
                    Next
                    kopija.Tables.Add(t)
                    Return New Dictionary(Of String, Object) From {{"", Zip.Spakuj(kopija)}, {"sMessage", ""}}
            End Select
        End SyncLock
        ' A journal's lines are read by its kind, number and year.
        If op.Name = "PopulateGrid_Stalna" Then
            ulaz("SSM_VN") = ulaz("VN") : ulaz("SSM_NALOG") = ulaz("Nalog") : ulaz("SSM_GODINA") = ulaz("Godina")
        End If
        Return Nothing
    End Function

End Class
