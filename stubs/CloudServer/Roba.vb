' Stand-in cloud server: the goods documents (calculations, levellings, inventories, transfers, invoices). Their headers and
' lines come as the program's classRMZag / classRMSta objects (properties P01_RMZ_ID ..., F02_SKL_NAZIV ...) and
' are kept as rows of tblRMZag / tblRMSta (columns named without the Pnn_/Fnn_ prefix) of the family "Robno";
' the screens' header reads give the rows of their warehouse and kind, the line reads those of their header. The new
' levelling/inventory header (Nivelacija_Nova, Inventura_Nova, InventuraPeriodicna_Nova) is made here from what the
' program sends, with a line for each code it names (all codes of the warehouse's price list for "all codes").
Imports System.Reflection

Partial Public Class Store

    Private Shared ReadOnly RobnaZaglavlja As String() = {"PopulateGridKalkZag", "PopulateGridNivInvZag", "PopulateGridPrijenosniceZag", "PopulateGridOstaliZag", "PopulateGridFaktZagByte", "PopulateGridNarKupacaZag", "PopulateGridRNServisiZag"}
    Private Shared ReadOnly RobneStavke As String() = {"PopulateGridKalkSta", "PopulateGridNivelacijeStaByte", "PopulateGridInventureStaByte", "PopulateGridPrijenosniceSta", "PopulateGridOstaliSta", "PopulateGridFaktSta", "PopulateGridNarKupacaSta", "PopulateGridNarDobavSta", "PopulateGridRNServisiSta"}

    ''' <summary>The answer of a goods-document operation, or Nothing for any other operation.</summary>
    Private Function Robno(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim vrijednost = Function(k As String) As Object
                             Dim v As Object = Nothing
                             ulaz.TryGetValue(k, v)
                             Return v
                         End Function
        If op.Contract = "ICloudRM" AndAlso (op.Name = "LoadZag" OrElse op.Name = "LoadSta") Then
        ElseIf Not {"SaveZag", "SaveSta", "Nivelacija_Nova", "Inventura_Nova", "InventuraPeriodicna_Nova"}.Concat(RobnaZaglavlja).Concat(RobneStavke).Concat(RadniNaloziOperacije).Contains(op.Name) Then
            Return Nothing
        End If
        ' A till's receipt (CloudRMPOS SaveZag) sends tables, not the header object (Store.vb keeps it).
        If op.Contract = "ICloudRMPOS" AndAlso op.Name = "SaveZag" Then Return Nothing
        SyncLock _lock
            Dim ds = Kept(firma, "Robno", True)
            Select Case op.Name
                Case "SaveZag", "SaveSta"
                    Dim o = ulaz.Values.FirstOrDefault(Function(v) v IsNot Nothing AndAlso v.GetType().Name = If(op.Name = "SaveZag", "classRMZag", "classRMSta"))
                    If o Is Nothing Then Return Nothing
                    Dim t = RobnaTabela(ds, If(op.Name = "SaveZag", "tblRMZag", "tblRMSta"), o.GetType())
                    Dim red = t.NewRow()
                    For Each p In Polja(o.GetType())
                        Dim v = p.GetValue(o)
                        red(p.Name.Substring(4)) = If(v Is Nothing OrElse Date.MinValue.Equals(v), DBNull.Value, v)
                    Next
                    Dim kljuc = t.Columns(0).ColumnName
                    Dim staro = CInt(If(IsDBNull(red(kljuc)), 0, red(kljuc)))
                    Dim novo = staro
                    ' A new header (isNew) gets a new id, also when it carries a kept one (a copied or storno invoice keeps its original's).
                    If novo <= 0 OrElse (op.Name = "SaveZag" AndAlso True.Equals(vrijednost("isNew"))) Then
                        novo = NajveciId(ds) + 1
                        red(kljuc) = novo
                    End If
                    Dim postojeci = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r(kljuc)) = novo)
                    If postojeci IsNot Nothing Then t.Rows.Remove(postojeci)
                    t.Rows.Add(red)
                    If op.Name = "SaveSta" Then KalkMPCijene(firma, red, ulaz) ' a line's retail calculation (Podforme.vb)
                    ' A transfer (kind 5) is kept on the receiving side too; the answer names that header/line (OTAC_ID:id).
                    If CInt(If(vrijednost("Tip"), If(vrijednost("TipStavke"), 0))) = 5 Then
                        Return Odgovor(op, New Dictionary(Of String, Object) From {{"newID", novo}, {"oldID", staro}, {"sOdgovor", "OTAC_ID:" & Prijem(ds, t, red, ulaz)}})
                    End If
                    Dim nalogOtac = If(op.Name = "SaveZag", ProizvodiNaloga(ds, red, vrijednost("xDT")), "")
                    If op.Name = "SaveZag" Then ZavisniPamti(ds, red, vrijednost("xDT")) ' a calculation's dependent costs (Podforme.vb)
                    If op.Name = "SaveZag" Then PlacanjaFakturePamti(firma, red, vrijednost("xDT")) ' an invoice's payment methods (PlacanjaFakture.vb)
                    Return Odgovor(op, New Dictionary(Of String, Object) From {{"newID", novo}, {"oldID", staro}, {"sOdgovor", nalogOtac}})
                Case "Nivelacija_Nova", "Inventura_Nova", "InventuraPeriodicna_Nova"
                    Dim skladiste = CInt(vrijednost("Skladiste"))
                    Dim vd = CInt(If(vrijednost("VD"), 0))
                    If op.Name = "Nivelacija_Nova" Then vd = If(VrstaSkladista(firma, skladiste) = 2, 72, 71)
                    Dim t = RobnaTabela(ds, "tblRMZag")
                    For Each k In {"RMZ_SKLADISTE", "RMZ_DOK", "RMZ_DATDOK", "RMZ_VD", "RMZ_OBRJED"}
                        If Not t.Columns.Contains(k) Then t.Columns.Add(k, If(k = "RMZ_DATDOK", GetType(Date), If(k = "RMZ_DOK" OrElse k = "RMZ_OBRJED", GetType(String), GetType(Integer))))
                    Next
                    Dim id = NajveciId(ds) + 1
                    Dim broj = t.Rows.Cast(Of DataRow)().Where(Function(r) Convert.ToString(r("RMZ_SKLADISTE")) = CStr(skladiste) AndAlso Convert.ToString(r("RMZ_VD")) = CStr(vd)).Count() + 1
                    Dim red = t.NewRow()
                    red("RMZ_ID") = id : red("RMZ_SKLADISTE") = skladiste : red("RMZ_DOK") = CStr(broj) : red("RMZ_DATDOK") = vrijednost("Datum") : red("RMZ_VD") = vd : red("RMZ_OBRJED") = If(vrijednost("ObrJed"), "")
                    ' Its account text and note empty, not missing: the labels' print reads the one (NivelacijaForm myTKM), the
                    ' inventory's print the other (InventuraForm.Printaj) as a string.
                    For Each k In {"RMZ_TKM", "RMZ_NAPOMENA"}.Where(Function(x) t.Columns.Contains(x))
                        red(k) = ""
                    Next
                    t.Rows.Add(red)
                    ' The lines: the codes sent (kind 2) or every code of the warehouse's price list (kind 1).
                    Dim vrsta = CInt(If(vrijednost("Vrsta_0SamoZaglavlje_1SveSifre_2NizSifriDT"), vrijednost("Vrsta_1SveSifre_2NizSifriDT")))
                    Dim sifre As New List(Of String)
                    If vrsta = 2 AndAlso TypeOf vrijednost("DS_SIFRA") Is DataSet Then sifre = CType(vrijednost("DS_SIFRA"), DataSet).Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToList()
                    Dim cijene = Kept(firma, "SkladCijene_Stream", False)
                    If vrsta = 1 AndAlso cijene IsNot Nothing AndAlso cijene.Tables.Count > 0 Then sifre = cijene.Tables(0).Rows.Cast(Of DataRow)().Where(Function(r) Convert.ToString(r("SKC_SKLADISTE")) = CStr(skladiste)).Select(Function(r) CStr(r("SKC_SIFRA"))).ToList()
                    Dim s = RobnaTabela(ds, "tblRMSta")
                    For Each k In {"RMZ_ID", "RMS_SIFRA"}
                        If Not s.Columns.Contains(k) Then s.Columns.Add(k, If(k = "RMZ_ID", GetType(Integer), GetType(String)))
                    Next
                    For Each sifra In sifre
                        Dim r = s.NewRow()
                        r(0) = NajveciId(ds) + 1 : r("RMZ_ID") = id : r("RMS_SIFRA") = sifra
                        s.Rows.Add(r)
                    Next
                    Return New Dictionary(Of String, Object) From {{"", id}, {"sMessage", ""}}
            End Select
            Dim nalog = RadniNalog(op, ds, vrijednost)
            If nalog IsNot Nothing Then Return nalog
            Dim zaglavlja = RobnaZaglavlja.Contains(op.Name) OrElse op.Name = "LoadZag"
            If Not zaglavlja AndAlso Not RobneStavke.Contains(op.Name) AndAlso op.Name <> "LoadSta" Then Return Nothing
            Dim izvor = RobnaTabela(ds, If(zaglavlja, "tblRMZag", "tblRMSta"))
            Dim pogled As New DataSet("Robno")
            Dim kopija = izvor.Clone()
            For Each r As DataRow In izvor.Rows
                If op.Name.StartsWith("Load") Then
                    ' One header or line (Niz: its id).
                    If Convert.ToString(r(0)) <> Convert.ToString(vrijednost("Niz")) Then Continue For
                ElseIf zaglavlja Then
                    ' Warehouse 0: the supplier orders' list, of every warehouse; none (""): the service work orders', of every warehouse.
                    If Not {"0", ""}.Contains(Convert.ToString(vrijednost("Konto"))) AndAlso Convert.ToString(r("RMZ_SKLADISTE")) <> Convert.ToString(vrijednost("Konto")) Then Continue For
                    If Not {Nothing, "", "0"}.Contains(Convert.ToString(vrijednost("VD"))) AndAlso Convert.ToString(r("RMZ_VD")) <> Convert.ToString(vrijednost("VD")) Then Continue For
                ElseIf Convert.ToString(r("RMZ_ID")) <> Convert.ToString(If(vrijednost("ZagID"), If(vrijednost("ID_ili_Skladiste"), vrijednost("ID")))) Then
                    Continue For
                End If
                kopija.ImportRow(r)
            Next
            ' A transfer's list names its receiving warehouse (sent as RMZ_ISPORUKA_BROJ) and that side's fields.
            If op.Name = "PopulateGridPrijenosniceZag" Then
                kopija.Columns.Add("RMZ_SKLADISTE2", GetType(Integer)) : kopija.Columns.Add("SkladisteNaziv2") : kopija.Columns.Add("RMZ_TKM2") : kopija.Columns.Add("X", GetType(Integer))
                For Each r As DataRow In kopija.Rows
                    r("RMZ_SKLADISTE2") = r("RMZ_ISPORUKA_BROJ") : r("RMZ_TKM2") = r("RMZ_TKM") : r("X") = 0
                Next
            End If
            ' An invoice's list gives its amounts without and with tax (VPV, MPV): the sums of its lines.
            If op.Name = "PopulateGridFaktZagByte" AndAlso Not kopija.Columns.Contains("MPV") Then
                kopija.Columns.Add("VPV", GetType(Decimal)) : kopija.Columns.Add("MPV", GetType(Decimal))
                Dim stavke = RobnaTabela(ds, "tblRMSta")
                For Each r As DataRow In kopija.Rows
                    Dim svoje = stavke.Rows.Cast(Of DataRow)().Where(Function(x) Convert.ToString(x("RMZ_ID")) = Convert.ToString(r(0)))
                    r("VPV") = svoje.Sum(Function(x) If(IsDBNull(x("RMS_IZLAZVPV")), 0D, CDec(x("RMS_IZLAZVPV")))) : r("MPV") = svoje.Sum(Function(x) If(IsDBNull(x("RMS_IZLAZMPV")), 0D, CDec(x("RMS_IZLAZMPV"))))
                Next
            End If
            ' A transfer's lines name the receiving side's prices (of its incoming line, RMS_OTACID).
            If op.Name = "PopulateGridPrijenosniceSta" Then
                kopija.Columns.Add("RMS_NC2", GetType(Decimal)) : kopija.Columns.Add("RMS_MPC2", GetType(Decimal))
                For Each r As DataRow In kopija.Rows
                    Dim ulazna = izvor.Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x(0)) = Convert.ToString(r("RMS_OTACID")))
                    If ulazna IsNot Nothing Then r("RMS_NC2") = ulazna("RMS_NC") : r("RMS_MPC2") = ulazna("RMS_MPC")
                Next
            End If
            pogled.Tables.Add(kopija)
            Return Procitano(op, ulaz, pogled)
        End SyncLock
    End Function

    ''' <summary>The kept table of the goods documents of that name, with its key column (RMZ_ID, RMS_ID) first.</summary>
    Private Shared Function RobnaTabela(ds As DataSet, ime As String, Optional tip As Type = Nothing) As DataTable
        If Not ds.Tables.Contains(ime) Then ds.Tables.Add(ime).Columns.Add(If(ime = "tblRMZag", "RMZ_ID", "RMS_ID"), GetType(Integer))
        Dim t = ds.Tables(ime)
        ' A column for each value of the program's header/line object (of the type sent, else the first of that name).
        If tip Is Nothing Then tip = AppDomain.CurrentDomain.GetAssemblies().Where(Function(a) Not a.IsDynamic).SelectMany(AddressOf Tipovi).FirstOrDefault(Function(x) x.Name = If(ime = "tblRMZag", "classRMZag", "classRMSta") AndAlso Polja(x).Any())
        If tip IsNot Nothing Then
            For Each p In Polja(tip)
                If Not t.Columns.Contains(p.Name.Substring(4)) Then t.Columns.Add(p.Name.Substring(4), If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
            Next
        End If
        Return t
    End Function

    Private Shared Function Tipovi(a As Assembly) As IEnumerable(Of Type)
        Try
            Return a.GetTypes()
        Catch ex As ReflectionTypeLoadException
            Return ex.Types.Where(Function(t) t IsNot Nothing)
        End Try
    End Function

    ''' <summary>The values of a header/line object: its simple properties named Pnn_COLUMN or Fnn_COLUMN.</summary>
    Private Shared Function Polja(tip As Type) As IEnumerable(Of PropertyInfo)
        Dim jednostavan = Function(t As Type) t.IsPrimitive OrElse {GetType(String), GetType(Decimal), GetType(Date), GetType(Guid)}.Contains(t)
        Return tip.GetProperties().Where(Function(p) p.GetIndexParameters().Length = 0 AndAlso p.Name.Length > 4 AndAlso p.Name(3) = "_"c AndAlso jednostavan(If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)))
    End Function

    ''' <summary>A transfer's receiving side: for a header, its copy in the receiving warehouse (sent as RMZ_ISPORUKA_BROJ), for a
    ''' line, the incoming line the program sends with it (xDS, its one table: a copy of the lines' table); kept once (later saves replace it), gives its id.</summary>
    Private Shared Function Prijem(ds As DataSet, t As DataTable, red As DataRow, ulaz As Dictionary(Of String, Object)) As Integer
        Dim drugi As DataRow
        Dim par = If(t.TableName = "tblRMZag", "RMZ_OTAC_ID", "RMS_OTACID")
        If t.TableName = "tblRMZag" Then
            drugi = t.NewRow()
            drugi.ItemArray = red.ItemArray
            drugi("RMZ_SKLADISTE") = red("RMZ_ISPORUKA_BROJ") : drugi("RMZ_ISPORUKA_BROJ") = red("RMZ_SKLADISTE") : drugi("RMZ_OTAC_ID") = red("RMZ_ID")
        Else
            Dim stavka = ulaz.Values.OfType(Of DataSet)().Select(Function(x) If(x.Tables.Count > 0, x.Tables(0), Nothing)).FirstOrDefault(Function(x) x IsNot Nothing AndAlso x.Rows.Count > 0)
            drugi = t.NewRow()
            If stavka IsNot Nothing Then
                For Each c As DataColumn In stavka.Columns
                    If t.Columns.Contains(c.ColumnName) Then drugi(c.ColumnName) = stavka.Rows(0)(c)
                Next
            End If
            drugi("RMS_OTACID") = red("RMS_ID")
        End If
        Dim id = If(IsDBNull(red(par)), 0, CInt(red(par)))
        If id <= 0 Then id = NajveciId(ds) + 1
        drugi(0) = id
        Dim postojeci = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r(0)) = id)
        If postojeci IsNot Nothing Then t.Rows.Remove(postojeci)
        t.Rows.Add(drugi)
        red(par) = id
        Return id
    End Function

    ''' <summary>The kind of a kept warehouse (SKL_VRSTA_SKLADISTA), 0 when it is not kept.</summary>
    Private Function VrstaSkladista(firma As String, skladiste As Integer) As Integer
        Dim ds = Kept(firma, "Sklad", False)
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return 0
        Dim r = ds.Tables(0).Rows.Cast(Of DataRow)().FirstOrDefault(Function(x) Convert.ToString(x("SKL_ID")) = CStr(skladiste))
        Return If(r Is Nothing, 0, CInt(r("SKL_VRSTA_SKLADISTA")))
    End Function

    ''' <summary>A message-contract answer (RobnoSnimiResponse) with the given members.</summary>
    Private Function Odgovor(op As Operacija, vrijednosti As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        Dim o = Activator.CreateInstance(op.ReturnType)
        For Each c In Clanovi(op.ReturnType)
            If vrijednosti.ContainsKey(c.Item1) Then Postavi(c.Item5, o, Convert.ChangeType(vrijednosti(c.Item1), c.Item3))
        Next
        Return New Dictionary(Of String, Object) From {{"", o}}
    End Function

End Class
