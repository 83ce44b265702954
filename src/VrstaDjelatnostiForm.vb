''' <summary>
''' Vrste djelatnosti (nekretnine): lista iz servisa (classVrsteDjelatnosti.PopulateGrid, CloudReal
''' VrstaDjelatnosti_PopulateGrid), novi/izmjena (classVrsteDjelatnosti.Snimi) i brisanje
''' (classVrsteDjelatnosti.Brisi); vrste izvedbe (VrstaIzvedbeForm, Izvedbe = True) isto kroz
''' classVrstaIzvedbe. Prva kolona liste je ID zapisa.
''' </summary>
Public Class VrstaDjelatnostiForm

    Friend myPosiljalac As String = ""

    Private dtLista As DataTable
    Private dvLista As DataView
    Private dtUredi As DataTable
    Private isNovi As Boolean
    ''' <summary>
    ''' VrstaIzvedbeForm sets this flag in its constructor, before Load runs. It switches every
    ''' list, save and delete call from classVrsteDjelatnosti to classVrstaIzvedbe.
    ''' </summary>
    Protected Izvedbe As Boolean = False

    Private Sub VrstaDjelatnostiForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        GVUredi.OptionsBehavior.Editable = True
        btnIzaberi.Visible = False
        PopulateGrid()
    End Sub

    Friend Sub PopulateGrid()
        Dim ds As DataSet = If(Izvedbe, classVrstaIzvedbe.PopulateGrid(), classVrsteDjelatnosti.PopulateGrid())
        ' When the service gives no table, an empty one takes its place, so the view and the grid
        ' always have a source.
        dtLista = If(ds IsNot Nothing AndAlso ds.Tables.Count > 0, ds.Tables(0), New DataTable)
        dvLista = New DataView(dtLista)
        GCLista.DataSource = dvLista
        Filtriraj()
    End Sub

    Private Sub Filtriraj()
        ' The search runs on the second column because the first one is the record ID; a table
        ' with fewer than two columns is left unfiltered.
        If dvLista Is Nothing OrElse dtLista.Columns.Count < 2 Then Exit Sub
        ' Single quotes are doubled so the typed text cannot end the filter literal; for example,
        ' O'Neil becomes O''Neil.
        Dim tekst As String = NullToPrazno(txtTrazi.Text).Replace("'", "''")
        ' Converting the column to a string lets LIKE match numbers too, and an empty box clears
        ' the filter. For example, "kat" on a column named NAZIV gives Convert([NAZIV],
        ' 'System.String') LIKE '%kat%'.
        dvLista.RowFilter = If(tekst = "", "", "Convert([" & dtLista.Columns(1).ColumnName & "], 'System.String') LIKE '%" & tekst & "%'")
    End Sub

    Private Sub txtTrazi_EditValueChanged(sender As Object, e As EventArgs) Handles txtTrazi.EditValueChanged
        Filtriraj()
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        ' A new record starts from the list table's columns with no source row; isNovi tells Snimi
        ' to send it as an insert.
        dtUredi = TabelaZaUredjivanje(dtLista, Nothing, True)
        GCUredi.DataSource = dtUredi
        isNovi = True
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Dim red As DataRow = GVLista.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        dtUredi = TabelaZaUredjivanje(dtLista, red)
        GCUredi.DataSource = dtUredi
        isNovi = False
    End Sub

    ''' <summary>Sends the row being edited to the service as a new record or a change.</summary>
    Friend Function Snimi() As Boolean
        If dtUredi Is Nothing OrElse dtUredi.Rows.Count = 0 Then Return False
        Dim ds As New DataSet
        ' The edit table is copied into a fresh DataSet because the service call takes a DataSet,
        ' and a DataTable can belong to only one DataSet at a time.
        ds.Tables.Add(dtUredi.Copy)
        If Izvedbe Then classVrstaIzvedbe.Snimi(isNovi, ds) Else classVrsteDjelatnosti.Snimi(isNovi, ds)
        ' The result of the save call is not read here: the edit state is cleared, the list is
        ' reloaded from the service and True is returned.
        dtUredi = Nothing
        GCUredi.DataSource = Nothing
        isNovi = False
        PopulateGrid()
        Return True
    End Function

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If Snimi() Then Sviraj("SNIMI")
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Dim red As DataRow = GVLista.GetFocusedDataRow
        If red Is Nothing OrElse red.Table.Columns.Count = 0 Then Exit Sub
        ' The prompt names the record by its second column, or by the first when the table has
        ' only one.
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(red(If(red.Table.Columns.Count > 1, 1, 0))) & "?", "", LR(21, -1), False)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        ' The first column is sent as the integer ID, and an empty value becomes 0 through
        ' NullToNula. The list is reloaded only when the delete call returns True.
        If If(Izvedbe, classVrstaIzvedbe.Brisi(CInt(NullToNula(red(0)))), classVrsteDjelatnosti.Brisi(CInt(NullToNula(red(0))))) Then PopulateGrid()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
