''' <summary>
''' Pretraga liste i uredjivanje reda sifrarnika u posebnoj tabeli (TarifeForm, TroskoviForm, VrsteNalogaForm,
''' SSSifrarnikForm, VrstaDjelatnostiForm).
''' </summary>
Friend Module modSifrarnikUredi

    ''' <summary>
    ''' RowFilter of the list: text starting with "-" (or any text when PoNazivu) is looked for anywhere in
    ''' the name column, other text is the start of the code; no text shows every row.
    ''' </summary>
    Friend Function FilterSifrarnika(ByVal Trazi As String, ByVal Sifra As String, ByVal Naziv As String, ByVal PoNazivu As Boolean) As String
        Dim tekst As String = NullToPrazno(Trazi).TrimStart("-"c).Replace("'", "''")
        If tekst = "" Then Return ""
        If NullToPrazno(Trazi).StartsWith("-") OrElse PoNazivu Then Return Naziv & " LIKE '%" & tekst & "%'"
        Return "Convert(" & Sifra & ", 'System.String') LIKE '" & tekst & "%'"
    End Function

    ''' <summary>
    ''' A copy of the list's columns to edit one row in: with the values of Red, or, with Red Nothing,
    ''' one empty new row with every column writable (NulaUKljuc: a whole-number first column holds 0).
    ''' </summary>
    Friend Function TabelaZaUredjivanje(ByVal Lista As DataTable, ByVal Red As DataRow, Optional ByVal NulaUKljuc As Boolean = False) As DataTable
        Dim dt As DataTable = Lista.Clone
        dt.PrimaryKey = Nothing
        If Red IsNot Nothing Then
            dt.ImportRow(Red)
            Return dt
        End If
        For Each c As DataColumn In dt.Columns
            c.ReadOnly = False
            c.AllowDBNull = True
            c.AutoIncrement = False
            c.AllowDBNull = True
        Next
        Dim novi As DataRow = dt.NewRow
        If NulaUKljuc AndAlso dt.Columns.Count > 0 AndAlso {GetType(Integer), GetType(Long), GetType(Short)}.Contains(dt.Columns(0).DataType) Then novi(0) = 0
        dt.Rows.Add(novi)
        Return dt
    End Function

    ''' <summary>
    ''' The cache row the edited row Izvor is saved into, with Izvor's values copied in: a new row of
    ''' Cache, or the row with the same Kljuc; Nothing when that row is no longer in Cache.
    ''' </summary>
    Friend Function RedUKesu(ByVal Cache As DataTable, ByVal Izvor As DataRow, ByVal isNovi As Boolean, ByVal Kljuc As String) As DataRow
        Dim red As DataRow
        If isNovi Then
            red = Cache.NewRow
        Else
            red = Nothing
            For Each r As DataRow In Cache.Rows
                If Object.Equals(r(Kljuc), Izvor(Kljuc)) OrElse NullToPrazno(r(Kljuc)) = NullToPrazno(Izvor(Kljuc)) Then red = r : Exit For
            Next
            If red Is Nothing Then Return Nothing
        End If
        For Each c As DataColumn In Izvor.Table.Columns
            If Not IsDBNull(Izvor(c)) OrElse Cache.Columns(c.ColumnName).AllowDBNull Then red(c.ColumnName) = Izvor(c)
        Next
        Return red
    End Function

End Module
