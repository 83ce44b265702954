' Stand-in cloud server: the production work orders (RadniNalogForm). A work order's header is a goods-document header
' (Roba.vb) of its own parent (RMZ_OTAC_ID, its own id when new); its products come with the header's save (SaveZag,
' Tip 3/4, table "NP") and are kept as rows of tblRNProizvodi under that parent; its materials are goods-document
' lines (tblRMSta) of the header. The answers here read those rows back: the warehouse's order list with each order's
' products, the order with its products (LoadZagRN), the lines with the products they are for.
Partial Public Class Store

    Private Shared ReadOnly RadniNaloziOperacije As String() = {"PopulateGridRNZag", "PopulateGridRNSta", "PopulateLookupNaStavkamaRN", "LoadZagRN"}

    ''' <summary>Keeps the products a work order's save sends and gives the answer's text with the order's parent id.</summary>
    Private Shared Function ProizvodiNaloga(ds As DataSet, zaglavlje As DataRow, xDT As Object) As String
        Dim np = TryCast(xDT, DataTable)
        ' Only a work order (kind 95) sends its products there; an invoice's or receipt's table of that name is its payment methods.
        If np Is Nothing OrElse np.TableName <> "NP" OrElse Convert.ToString(zaglavlje("RMZ_VD")) <> "95" Then Return ""
        If IsDBNull(zaglavlje("RMZ_OTAC_ID")) OrElse CInt(zaglavlje("RMZ_OTAC_ID")) <= 0 Then zaglavlje("RMZ_OTAC_ID") = zaglavlje("RMZ_ID")
        Dim otac = CInt(zaglavlje("RMZ_OTAC_ID"))
        If Not ds.Tables.Contains("tblRNProizvodi") Then
            Dim nova = np.Clone()
            nova.TableName = "tblRNProizvodi"
            nova.PrimaryKey = Nothing
            nova.Columns.Add("RMZ_OTAC_ID", GetType(Integer))
            ds.Tables.Add(nova)
        End If
        Dim t = ds.Tables("tblRNProizvodi")
        For Each r In t.Select("RMZ_OTAC_ID = " & otac)
            t.Rows.Remove(r)
        Next
        For Each r As DataRow In np.Rows
            Dim n = t.NewRow()
            For Each c As DataColumn In np.Columns
                If t.Columns.Contains(c.ColumnName) Then n(c.ColumnName) = r(c)
            Next
            If CInt(n("RMS_ID")) <= 0 Then n("RMS_ID") = NajveciId(ds) + 1
            n("RMZ_OTAC_ID") = otac
            t.Rows.Add(n)
        Next
        Return "OTAC_ID:" & otac & "#"
    End Function

    ''' <summary>The answer of a work-order read, or Nothing for any other operation.</summary>
    Private Function RadniNalog(op As Operacija, ds As DataSet, vrijednost As Func(Of String, Object)) As Dictionary(Of String, Object)
        If Not RadniNaloziOperacije.Contains(op.Name) Then Return Nothing
        Dim zag = RobnaTabela(ds, "tblRMZag")
        Dim proizvodi = If(ds.Tables("tblRNProizvodi"), New DataTable("tblRNProizvodi"))
        Dim otacId = Convert.ToString(If(vrijednost("OtacZagID"), vrijednost("ID")))
        ' The products of the order's parent, as the lookups read them (RMS_ID, NAZIV).
        Dim zaOca = Function() As DataTable
                        Dim p = proizvodi.Clone()
                        If Not p.Columns.Contains("NAZIV") Then p.Columns.Add("NAZIV")
                        If proizvodi.Columns.Contains("RMZ_OTAC_ID") Then
                            For Each r In proizvodi.Select("RMZ_OTAC_ID = " & Val(otacId))
                                p.ImportRow(r)
                            Next
                        End If
                        For Each r As DataRow In p.Rows
                            r("NAZIV") = r("RMS_SIFRA") & " - " & r("ART_NAZIV")
                        Next
                        Return p
                    End Function
        Dim pogled As New DataSet("Robno")
        Select Case op.Name
            Case "PopulateGridRNZag"
                Dim k = zag.Clone()
                For Each c In {"RMZ_SKLADISTE2", "SkladisteNaziv2", "Proizvodi", "STATUS"}
                    If Not k.Columns.Contains(c) Then k.Columns.Add(c, If(c = "RMZ_SKLADISTE2", GetType(Integer), GetType(String)))
                Next
                For Each r As DataRow In zag.Rows
                    If Convert.ToString(r("RMZ_SKLADISTE")) <> Convert.ToString(vrijednost("Konto")) OrElse Convert.ToString(r("RMZ_VD")) <> Convert.ToString(vrijednost("VD")) Then Continue For
                    k.ImportRow(r)
                    Dim n = k.Rows(k.Rows.Count - 1)
                    n("RMZ_SKLADISTE2") = r("RMZ_ISPORUKA_BROJ")
                    If proizvodi.Columns.Contains("RMZ_OTAC_ID") Then n("Proizvodi") = String.Join(",", proizvodi.Select("RMZ_OTAC_ID = " & CInt(r("RMZ_OTAC_ID"))).Select(Function(x) CStr(x("RMS_SIFRA"))))
                Next
                pogled.Tables.Add(k)
            Case "LoadZagRN"
                Dim k = zag.Clone()
                For Each r In zag.Select("RMZ_OTAC_ID = " & Val(otacId))
                    k.ImportRow(r)
                Next
                pogled.Tables.Add(k)
                pogled.Tables.Add(zaOca())
            Case "PopulateGridRNSta"
                Dim s = RobnaTabela(ds, "tblRMSta")
                Dim k = s.Clone()
                For Each r As DataRow In s.Rows
                    If Convert.ToString(r("RMZ_ID")) = Convert.ToString(vrijednost("ZagID")) Then k.ImportRow(r)
                Next
                pogled.Tables.Add(k)
                pogled.Tables.Add(zaOca())
            Case "PopulateLookupNaStavkamaRN"
                pogled.Tables.Add(zaOca())
        End Select
        Dim izlaz As New Dictionary(Of String, Object)
        If op.ReturnType IsNot Nothing Then izlaz("") = Napravi(op.ReturnType, "Result", pogled, VrstaOperacije.Citanje, Nothing)
        For Each p In op.Params.Where(Function(x) x.IsByRef)
            izlaz(p.Name) = Napravi(p.Type, p.Name, pogled, VrstaOperacije.Citanje, Nothing, vrijednost(p.Name))
        Next
        Return izlaz
    End Function

End Class
