' Stand-in cloud server: the reversals (ReversiForm). Their headers and lines come as the program's classRMRevZag /
' classRMRevSta objects (SaveRevZag / SaveRevSta, properties P01_REZ_ID ...) and are kept as rows of tblRMRevZag /
' tblRMRevSta (columns named without the Pnn_ prefix) of the family "Reversi", a new one under a new id; the lists
' (CloudRMServisi7 PopulateGridZagByte, PopulateGridSta) give the headers of the warehouse (Konto) and a header's lines.
Imports System.Reflection

Partial Public Class Store

    ''' <summary>The answer of a reversal operation, or Nothing for any other operation.</summary>
    Private Function Revers(op As Operacija, firma As String, ulaz As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If Not ({"SaveRevZag", "SaveRevSta"}.Contains(op.Name) OrElse (op.Contract = "ICloudRMServisi7" AndAlso {"PopulateGridZagByte", "PopulateGridSta"}.Contains(op.Name))) Then Return Nothing
        SyncLock _lock
            Dim ds = Kept(firma, "Reversi", True)
            Dim zag = op.Name.Contains("Zag")
            Dim ime = If(zag, "tblRMRevZag", "tblRMRevSta")
            Dim kljuc = If(zag, "REZ_ID", "RES_ID")
            If Not ds.Tables.Contains(ime) Then ds.Tables.Add(ime).Columns.Add(kljuc, GetType(Integer))
            Dim t = ds.Tables(ime)
            ' A column for each value of the program's object (of the type sent, else the first of that name).
            Dim o = ulaz.Values.FirstOrDefault(Function(v) v IsNot Nothing AndAlso v.GetType().Name = If(zag, "classRMRevZag", "classRMRevSta"))
            Dim tip = If(o IsNot Nothing, o.GetType(), AppDomain.CurrentDomain.GetAssemblies().Where(Function(a) Not a.IsDynamic).SelectMany(AddressOf Tipovi).FirstOrDefault(Function(x) x.Name = If(zag, "classRMRevZag", "classRMRevSta") AndAlso Polja(x).Any()))
            If tip IsNot Nothing Then
                For Each p In Polja(tip)
                    If Not t.Columns.Contains(p.Name.Substring(4)) Then t.Columns.Add(p.Name.Substring(4), If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
                Next
            End If
            If o IsNot Nothing Then
                Dim red = t.NewRow()
                For Each p In Polja(o.GetType())
                    Dim v = p.GetValue(o)
                    red(p.Name.Substring(4)) = If(v Is Nothing OrElse Date.MinValue.Equals(v), DBNull.Value, v)
                Next
                Dim staro = CInt(If(IsDBNull(red(kljuc)), 0, red(kljuc)))
                If staro <= 0 Then red(kljuc) = NajveciId(ds) + 1
                Dim postojeci = t.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r(kljuc)) = CInt(red(kljuc)))
                If postojeci IsNot Nothing Then t.Rows.Remove(postojeci)
                t.Rows.Add(red)
                Return Odgovor(op, New Dictionary(Of String, Object) From {{"newID", red(kljuc)}, {"oldID", staro}, {"sOdgovor", ""}})
            End If
            Dim k = t.Clone()
            For Each r As DataRow In t.Rows
                If Convert.ToString(r(If(zag, "REZ_SKLADISTE", "REZ_ID"))) = Convert.ToString(ulaz(If(zag, "Konto", "ZagID"))) Then k.ImportRow(r)
            Next
            Dim pogled As New DataSet("Reversi")
            pogled.Tables.Add(k)
            Return Procitano(op, ulaz, pogled)
        End SyncLock
    End Function

End Class
