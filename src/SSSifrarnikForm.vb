''' <summary>
''' Sifrarnik stalnih sredstava: lista iz cache-a (classSSSifrarnik.cacheStalna), novi/izmjena i
''' brisanje kroz classSSSifrarnik (CloudSifrarnici Snimi_Stalna, Brisi_Stalna). Kao birac (Posiljalac
''' "Sifra" ili "Naziv") vraca sifru i naziv kroz SetSSSifrarnikCallBack.
''' </summary>
Public Class SSSifrarnikForm

    ''' <summary>
    ''' When this field is not empty the form works as a picker (JeBirac). The value "Naziv" also
    ''' makes Filtriraj pass True as the last argument to FilterSifrarnika.
    ''' </summary>
    Friend Posiljalac As String = ""
    Public Property PosiljalacVrijednost As String = ""
    ''' <summary>
    ''' Set only through the write-only property below. Prenesi does nothing while this is Nothing.
    ''' </summary>
    Private _SetSSSifrarnikCallBack As SetDvaStringaDelegat
    Public WriteOnly Property SetSSSifrarnikCallBack As SetDvaStringaDelegat
        Set(value As SetDvaStringaDelegat)
            _SetSSSifrarnikCallBack = value
        End Set
    End Property

    ''' <summary>
    ''' Rebuilt on every PopulateGrid over the current cache table. It is Nothing until the first
    ''' load, which Filtriraj checks for.
    ''' </summary>
    Private dvLista As DataView
    ''' <summary>
    ''' Holds the row being edited. It is Nothing when no edit is open, and Snimi then refuses to
    ''' save.
    ''' </summary>
    Private dtUredi As DataTable
    Private isNovi As Boolean

    Private Function Cache() As DataTable
        Return classSSSifrarnik.cacheStalna
    End Function

    Private Function JeBirac() As Boolean
        Return Not String.IsNullOrEmpty(Posiljalac)
    End Function

    Private Sub SSSifrarnikForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        GVUredi.OptionsBehavior.Editable = True
        btnIzaberi.Visible = JeBirac()
        ' Setting the text raises EditValueChanged before dvLista exists, which is why Filtriraj
        ' checks for Nothing. PopulateGrid then filters with this value already in place.
        If JeBirac() Then txtTrazi.Text = OcistiPrenos(PosiljalacVrijednost)
        PopulateGrid()
    End Sub

    Friend Sub PopulateGrid()
        ' The view is built over whatever table the cache holds at call time, so calling this
        ' again shows a cache table that has been replaced.
        dvLista = New DataView(Cache())
        GCLista.DataSource = dvLista
        Filtriraj()
    End Sub

    Private Sub Filtriraj()
        If dvLista Is Nothing OrElse Not Cache().Columns.Contains("SS_SIFRA") OrElse Not Cache().Columns.Contains("SS_NAZIV") Then Exit Sub
        dvLista.RowFilter = FilterSifrarnika(txtTrazi.Text, "SS_SIFRA", "SS_NAZIV", Posiljalac = "Naziv")
    End Sub

    Private Sub txtTrazi_EditValueChanged(sender As Object, e As EventArgs) Handles txtTrazi.EditValueChanged
        Filtriraj()
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        ' Nothing as the source row starts a blank edit row. btnIzmjeni_Click passes the focused
        ' row instead.
        dtUredi = TabelaZaUredjivanje(Cache(), Nothing)
        GCUredi.DataSource = dtUredi
        isNovi = True
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Dim red As DataRow = GVLista.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        dtUredi = TabelaZaUredjivanje(Cache(), red)
        GCUredi.DataSource = dtUredi
        isNovi = False
    End Sub

    ''' <summary>Saves the row being edited: as a new row of the cache, or over the row it was taken from.</summary>
    Friend Function Snimi() As Boolean
        If dtUredi Is Nothing OrElse dtUredi.Rows.Count = 0 Then Return False
        Dim red As DataRow = RedUKesu(Cache(), dtUredi.Rows(0), isNovi, "SS_SIFRA")
        If red Is Nothing Then Return False
        ' A new row with an empty code gets the next number from classSSSifrarnik, stored as text.
        If isNovi AndAlso NullToPrazno(red("SS_SIFRA")) = "" Then red("SS_SIFRA") = CStr(classSSSifrarnik.DajSljedeciBroj)
        classSSSifrarnik.Snimi(isNovi, red)
        ' The edit state is cleared after saving, so a second click on Snimi returns False and
        ' nothing is saved twice.
        dtUredi = Nothing
        GCUredi.DataSource = Nothing
        isNovi = False
        Return True
    End Function

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If Snimi() Then Sviraj("SNIMI")
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Dim red As DataRow = GVLista.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(red("SS_SIFRA")) & " - " & NullToPrazno(red("SS_NAZIV")), "", LR(21, -1), False)
        ' Any answer other than YES cancels the delete.
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        classSSSifrarnik.Brisi(NullToPrazno(red("SS_SIFRA")))
    End Sub

    ''' <summary>Hands the focused row to the caller's callback (picker).</summary>
    Friend Sub Prenesi()
        Dim red As DataRow = GVLista.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        ' Without a callback, DialogResult is not set, so the form stays open.
        If _SetSSSifrarnikCallBack Is Nothing Then Exit Sub
        _SetSSSifrarnikCallBack.Invoke(NullToPrazno(red("SS_SIFRA")), NullToPrazno(red("SS_NAZIV")))
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnIzaberi_Click(sender As Object, e As EventArgs) Handles btnIzaberi.Click
        Prenesi()
    End Sub

    Private Sub GVLista_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVLista.RowClick
        ' A double-click returns the row only in picker mode. Negative handles are group rows, not
        ' data rows.
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 AndAlso JeBirac() Then Prenesi()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
