' Manages the document's dependent costs and its posting, and adds a few related lookups. A
' double-click or Enter on a cost opens ZavisniTroskoviForm filled from that row, and the form's
' callback writes the values back: online into the grid's own DataTable, offline into the cached
' table, after which the grid is reloaded. Posting gathers the IDs of the selected headers and
' opens KnjizenjeRobnoForm, whose callback removes the posted headers from the grid. The shared
' isLoading flag stops selection handlers from reacting while the grids are being rebuilt.
Imports System.ComponentModel
Imports System.Threading
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraExport.Implementation
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraTreeList
Imports ICSharpCode.SharpZipLib

Partial Public Class PrijenosniceForm
#Region "Zavisni troškovi"
    Private Sub GVZavTroskovi_RowClick(sender As Object, e As RowClickEventArgs) Handles GVZavTroskovi.RowClick
        ' Only a left double-click opens the editor. Negative handles belong to group rows and
        ' other special rows, which hold no cost, so they are skipped.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle < 0 Then Exit Sub
            IzmjeniZavisniTrosak()
        End If
    End Sub

    Private Sub GVZavTroskovi_KeyDown(sender As Object, e As Windows.Forms.KeyEventArgs) Handles GVZavTroskovi.KeyDown
        ' Neither branch checks the focused row here, because IzmjeniZavisniTrosak and
        ' BrisiZavisniTrosak each check it themselves.
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Return
                IzmjeniZavisniTrosak()
            Case Windows.Forms.Keys.Delete
                BrisiZavisniTrosak()
        End Select
    End Sub

    Private Sub NoviZavisniTrosak()
        Using zf As New ZavisniTroskoviForm
            zf.SKLADISTE = _Konto
            zf.KZ_ZAGID = otacZAGID
            ' A new cost gets its key before the dialog opens. The dialog hands this key back to
            ' ZavisniCallBack together with isNew = True, so the callback creates a row rather
            ' than looking one up.
            zf.KZ_ID = NewInt()
            zf.isNew = True
            zf.SetZavisniTrosakCallBack = AddressOf ZavisniCallBack
            zf.ShowDialog()
        End Using
    End Sub

    Private Sub IzmjeniZavisniTrosak()
        If GVZavTroskovi.RowCount = 0 Then Exit Sub
        ' -2147483648 is Integer.MinValue, the invalid row handle that RepopulateNakonKnjizenja
        ' also tests. It means no row is focused.
        If GVZavTroskovi.FocusedRowHandle = -2147483648 Then Exit Sub
        Using zf As New ZavisniTroskoviForm
            zf.SKLADISTE = _Konto
            zf.KZ_ZAGID = otacZAGID
            ' The dialog's fields are filled from the focused row's cells. The cost name is not
            ' passed in; the callback receives it back from the dialog.
            zf.KZ_ID = GVZavTroskovi.GetFocusedRowCellValue(colKZ_ID)
            zf.TROSAK = GVZavTroskovi.GetFocusedRowCellValue(colKZ_TRO_ID)
            zf.DOBAVLJAC = GVZavTroskovi.GetFocusedRowCellValue(colKZ_DOBAVLJAC)
            zf.DobavljacNaziv = GVZavTroskovi.GetFocusedRowCellValue(colP_NAZIV)
            zf.KontoDobavljaca = GVZavTroskovi.GetFocusedRowCellValue(colKZ_KONTODOBAVLJACA)
            zf.DOK = GVZavTroskovi.GetFocusedRowCellValue(colKZ_DOK)
            zf.DATDOK = GVZavTroskovi.GetFocusedRowCellValue(colKZ_DATDOK)
            zf.PDVKNJIGA = GVZavTroskovi.GetFocusedRowCellValue(colKZ_PDVKNJIGA)
            zf.IZNOS = GVZavTroskovi.GetFocusedRowCellValue(colKZ_IZNOS)
            zf.OSNOVICA = GVZavTroskovi.GetFocusedRowCellValue(colKZ_OSNOVICA)
            zf.KontoOsnovica = GVZavTroskovi.GetFocusedRowCellValue(colKZ_KONTOOSNOVICA)
            zf.PDV = GVZavTroskovi.GetFocusedRowCellValue(colKZ_PDV)
            zf.KontoPDV = GVZavTroskovi.GetFocusedRowCellValue(colKZ_KONTOPDV)
            zf.OSNOVICACARINA = GVZavTroskovi.GetFocusedRowCellValue(colKZ_OSNOVICA_CARINA)
            zf.PDVKUF = GVZavTroskovi.GetFocusedRowCellValue(colKZ_KONTOPDVKUF)
            zf.CarinaKUF = GVZavTroskovi.GetFocusedRowCellValue(colKZ_KONTOCARINAKUF)
            zf.SpediterPlaca = GVZavTroskovi.GetFocusedRowCellValue(colKZ_SPEDITERPLACA)
            zf.isNew = False
            zf.SetZavisniTrosakCallBack = AddressOf ZavisniCallBack
            zf.ShowDialog()
        End Using
    End Sub

    Private Sub BrisiZavisniTrosak()
        If GVZavTroskovi.FocusedRowHandle >= 0 Then
            ' ShowYesNo leaves the answer in the global gYesNo, which the next line reads. Any
            ' answer other than NO goes ahead with the delete.
            ShowYesNo(LR(2362), GVZavTroskovi.GetRowCellValue(GVZavTroskovi.FocusedRowHandle, colTRO_NAZIV), "lorneTra EDI", False)
            If gYesNo <> ENUM_YES_NO.NO Then
                GVZavTroskovi.DeleteRow(GVZavTroskovi.FocusedRowHandle)
                ' Deleting only marks an existing row as Deleted. AcceptChanges then removes it
                ' from the table for good, so the table holds no pending deletions. This affects
                ' only the grid's table, not the offline cache.
                CType(GCZavTroskovi.DataSource, DataTable).AcceptChanges()
            End If
        End If

    End Sub

    Private Sub ZavisniCallBack(jeNovi As Boolean, KZ_ID As Integer, xzagID As Integer, troID As Integer, troNaziv As String, dobavljac As String, dobavljacNaziv As String,
                                kontoDobavljaca As String, DOK As String, datDok As Date,
                                PDVKnjiga As Short, KontoOsnovica As String, decOsnovica As Decimal,
                                kontoPDV As String, decPDV As Decimal, decIznos As Decimal, VD As Short, tipZavisnogTroska As Short,
                                decOsnovicaCarina As Decimal, kontoPDVKUF As String, kontoCarinaKUF As String,
                                SpediterPlaca As Byte)
        ' Runs when ZavisniTroskoviForm confirms. jeNovi chooses between adding a row and updating
        ' the row whose primary key equals KZ_ID. Rows.Find needs a primary key on the table and
        ' returns Nothing when no row matches.
        Dim row As DataRow
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The first cost in online mode may arrive before the grid has any source. Clone
            ' copies the structure and constraints of the cached table, including the key that
            ' Rows.Find uses, but none of its rows.
            If GCZavTroskovi.DataSource Is Nothing Then
                GCZavTroskovi.DataSource = classRMOffLine.cachoRM.Tables("tblRMZavisni").Clone
            End If
            If jeNovi Then
                ' A new row stays detached while its fields are set. If a value fails to convert
                ' to its column type, the exception is thrown before Rows.Add and the table is
                ' left unchanged.
                row = CType(GCZavTroskovi.DataSource, DataTable).NewRow
            Else
                row = CType(GCZavTroskovi.DataSource, DataTable).Rows.Find(KZ_ID)
                ' Committing any earlier pending state first means the assignments below leave the
                ' row marked only by this edit.
                row.AcceptChanges()
            End If
            row("KZ_ID") = KZ_ID
            row("ZAG_ID") = xzagID
            row("KZ_TRO_ID") = troID
            row("TRO_NAZIV") = troNaziv
            row("KZ_DOBAVLJAC") = dobavljac
            row("P_NAZIV") = dobavljacNaziv
            row("KZ_DOK") = DOK
            row("KZ_DATDOK") = datDok
            row("KZ_PDVKNJIGA") = PDVKnjiga
            row("KZ_IZNOS") = decIznos
            row("KZ_OSNOVICA") = decOsnovica
            row("KZ_PDV") = decPDV
            ' The document type is taken from the form's _vrstaDokumenta.
            row("KZ_VD") = _vrstaDokumenta

            row("KZ_KONTODOBAVLJACA") = kontoDobavljaca
            row("KZ_KONTOOSNOVICA") = KontoOsnovica
            row("KZ_KONTOPDV") = kontoPDV
            row("TRO_CARINA") = tipZavisnogTroska
            row("KZ_OSNOVICA_CARINA") = decOsnovicaCarina
            row("KZ_KONTOPDVKUF") = kontoPDVKUF
            row("KZ_KONTOCARINAKUF") = kontoCarinaKUF

            row("KZ_SPEDITERPLACA") = SpediterPlaca

            ' An edited row already belongs to the table, so only a new row has to be added.
            If jeNovi = True Then
                CType(GCZavTroskovi.DataSource, DataTable).Rows.Add(row)
            End If
        Else
            If jeNovi Then
                ' Offline, the cached table is the store, and the grid is rebuilt from it
                ' afterwards.
                row = classRMOffLine.cachoRM.Tables("tblRMZavisni").NewRow
            Else
                row = classRMOffLine.cachoRM.Tables("tblRMZavisni").Rows.Find(KZ_ID)
                row.AcceptChanges()
            End If
            row("KZ_ID") = KZ_ID
            row("ZAG_ID") = zagID
            row("KZ_TRO_ID") = troID
            row("TRO_NAZIV") = troNaziv
            row("KZ_DOBAVLJAC") = dobavljac
            row("P_NAZIV") = dobavljacNaziv
            row("KZ_DOK") = DOK
            row("KZ_DATDOK") = datDok
            row("KZ_PDVKNJIGA") = PDVKnjiga
            row("KZ_IZNOS") = decIznos
            row("KZ_OSNOVICA") = decOsnovica
            row("KZ_PDV") = decPDV
            row("KZ_VD") = _vrstaDokumenta

            row("KZ_KONTODOBAVLJACA") = kontoDobavljaca
            row("KZ_KONTOOSNOVICA") = KontoOsnovica
            row("KZ_KONTOPDV") = kontoPDV
            row("TRO_CARINA") = tipZavisnogTroska
            row("KZ_OSNOVICA_CARINA") = decOsnovicaCarina
            row("KZ_KONTOPDVKUF") = kontoPDVKUF
            row("KZ_KONTOCARINAKUF") = kontoCarinaKUF

            row("KZ_SPEDITERPLACA") = SpediterPlaca

            If jeNovi = True Then classRMOffLine.cachoRM.Tables("tblRMZavisni").Rows.Add(row)

            ' Reloads the dependent costs for the header so the grid shows the change just written
            ' to the cache.
            PopulateGridZavisnihAsync(zagID)
        End If

    End Sub

#End Region

#Region "Knjiženje"
    ''' <summary>
    ''' Posting needs a connection, so offline mode only shows a warning. Nothing happens without a
    ''' valid focused header or while the posting button is disabled.
    ''' </summary>
    Private Sub Knjizi()
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            WarningMessage(LR(2746))
            Exit Sub
        End If
        If GVZag.RowCount = 0 Then Exit Sub
        If GVZag.FocusedRowHandle = -2147483648 Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        If btnKnjizi.Enabled = False Then Exit Sub
        If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub

        ' A result of 1 shows a warning and ends the whole process. End stops it at once, without
        ' waiting for Application.Exit to unwind the forms.
        Dim m = MoguLiDodatiRekord()
        If m = 1 Then
            WarningMessage(LR(1010) & vbNewLine & LR(1011) & vbNewLine & vbNewLine & LR(735))
            Application.Exit()
            End
        End If

        Dim niz As New List(Of String)
        Dim ind As Integer
        Dim rhs As Integer()
        ' 2014 remains only if no selected row yields a date. Otherwise each collected row
        ' overwrites it, so the last row read decides. For example, rows dated 30.12.2023 and then
        ' 02.01.2024 give 2024.
        Dim godina As Short = 2014
        rhs = GVZag.GetSelectedRows()
        For i As Integer = 0 To rhs.Length - 1
            ind = rhs(i)
            ' A selected group row stands for all its child rows, so the ID of each child is
            ' collected.
            If GVZag.IsGroupRow(ind) Then
                For j = 0 To GVZag.GetChildRowCount(ind) - 1
                    niz.Add(GVZag.GetRowCellValue(GVZag.GetChildRowHandle(ind, j), colRMZ_ID))
                    godina = Year(GVZag.GetRowCellValue(GVZag.GetChildRowHandle(ind, j), colRMZ_DATDOK))
                Next
            Else
                If GVZag.IsValidRowHandle(ind) = True Then
                    niz.Add(GVZag.GetRowCellValue(ind, colRMZ_ID))
                    godina = Year(CType(GVZag.GetRowCellValue(ind, colRMZ_DATDOK), Date))
                End If
            End If
        Next

        Using knjizenje As New KnjizenjeRobnoForm
            knjizenje.myPosiljalac = _vrstaDokumenta
            knjizenje.mySkladiste = _Konto
            knjizenje.PrijedlogGodine = godina
            knjizenje.nizKnjizi = niz.ToArray
            ' The dialog receives the selected IDs in nizKnjizi and also every eligible header
            ' built by PripremiDTKnjizenja. It reports back through RepopulateNakonKnjizenja.
            knjizenje.DTKnjizenja = PripremiDTKnjizenja()
            knjizenje.SetProknjizenoCallBack = AddressOf RepopulateNakonKnjizenja
            knjizenje.ShowDialog(Me)
        End Using
        ' Runs after the modal dialog has closed. BeginInvoke hands OsvjeziToDo to a pool thread,
        ' and nothing waits for it or collects its result.
        Dim asyncCall = New ToDoDelegat(AddressOf OsvjeziToDo)
        asyncCall.BeginInvoke(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Builds one row per header that belongs to this warehouse (_Konto) and has 0 in colX. The
    ''' partner columns are left empty.
    ''' </summary>
    Private Function PripremiDTKnjizenja() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("DOK", GetType(String))
        dt.Columns.Add("DATDOK", GetType(Date))

        dt.Columns.Add("PARTNER", GetType(String))
        dt.Columns.Add("PARTNERNAZIV", GetType(String))
        dt.Columns.Add("SKLADISTE1", GetType(Short))
        dt.Columns.Add("SKLADISTE2", GetType(Short))
        dt.Columns.Add("OTACID_BF", GetType(String))
        ' Groups are expanded so that headers inside collapsed groups count in RowCount and are
        ' visited by the loop.
        GVZag.ExpandAllGroups()

        Dim row As DataRow
        For i As Integer = 0 To GVZag.RowCount - 1
            If GVZag.IsGroupRow(i) Then Continue For
            If GVZag.IsValidRowHandle(i) = False Then Continue For

            row = dt.NewRow
            row("ID") = GVZag.GetRowCellValue(i, colRMZ_ID)
            row("DOK") = GVZag.GetRowCellValue(i, colRMZ_DOK)
            row("DATDOK") = GVZag.GetRowCellValue(i, colRMZ_DATDOK)

            row("PARTNER") = ""
            row("PARTNERNAZIV") = ""
            row("SKLADISTE1") = GVZag.GetRowCellValue(i, colRMZ_SKLADISTE)
            row("SKLADISTE2") = GVZag.GetRowCellValue(i, colRMZ_SKLADISTE2)
            row("OTACID_BF") = GVZag.GetRowCellValue(i, colRMZ_OTAC_ID)
            If GVZag.GetRowCellValue(i, colRMZ_SKLADISTE) = _Konto Then
                If GVZag.GetRowCellValue(i, colX) = 0 Then
                    dt.Rows.Add(row)
                End If
            End If
        Next
        ' The rows are marked Unchanged before the table is handed to the posting dialog.
        dt.AcceptChanges()
        Return dt
    End Function

    ''' <summary>
    ''' Called with the headers that were posted. An empty table changes nothing.
    ''' </summary>
    Private Sub RepopulateNakonKnjizenja(xDT As DataTable)
        If xDT.Rows.Count = 0 Then Exit Sub
        ' isLoading mutes the handlers tied to the year combo and the grid while the years are
        ' reloaded and rows are deleted.
        isLoading = True
        PopulateCboGodina()
        Dim i As Integer, j As Integer
        Dim lastIndex As Integer
        For i = 0 To xDT.Rows.Count - 1
            ' The loop walks backwards so that deleting a row does not shift the handles still to
            ' be visited. lastIndex keeps the handle of the last match deleted, and stays 0 if
            ' nothing matched.
            For j = GVZag.RowCount - 1 To 0 Step -1
                If xDT.Rows(i)("ID") = GVZag.GetRowCellValue(j, colRMZ_ID) Then
                    lastIndex = j
                    GVZag.DeleteRow(j)
                End If
            Next
        Next

        isLoading = False
        If xDT IsNot Nothing Then
            ' The caller's table is cleared and disposed here, so it cannot be used after this
            ' callback.
            xDT.Clear()
            xDT.Dispose()
        End If
        GVZag.ClearSelection()
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> Integer.MinValue Then
            ' Focus is restored near the deleted rows. Example: with lastIndex 5 and focus on 5,
            ' row 5 is selected and its items reloaded. With focus on 3, row 3 is selected. With
            ' focus on 7, row 5 is selected and focused.
            If lastIndex = GVZag.FocusedRowHandle Then
                GVZag.SelectRow(lastIndex)
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
            ElseIf lastIndex > GVZag.FocusedRowHandle Then
                GVZag.SelectRow(GVZag.FocusedRowHandle)
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
            Else
                GVZag.SelectRow(lastIndex)
                GVZag.FocusedRowHandle = lastIndex
            End If
        Else
            ' With no headers left, the items grid is emptied.
            GCSta.DataSource = Nothing
        End If
        ButtonsEnabled()
    End Sub
#End Region

#Region "Stanje"
    Private Sub rgVrstaUnosa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgVrstaUnosa.SelectedIndexChanged
        If isLoading = True Then Exit Sub
        ' Index 0 hides the dependent-cost grid and its add button. Any other choice shows them.
        If rgVrstaUnosa.SelectedIndex = 0 Then
            GCZavTroskovi.Visible = False
            btnNoviZavisni.Visible = False
        Else
            GCZavTroskovi.Visible = True
            btnNoviZavisni.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Fetches stock per warehouse on a background thread, and only online; offline the labels are
    ''' left as they were. An article whose Vrsta is "347" gets dashes and no lookup.
    ''' </summary>
    Private Sub PopulateStanjaArtiklaPoSkladistima(ZaSifru As String)
        'thread varijanta
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If myArtikalStruktura.Vrsta = "347" Then
                lbnKnjigStanje1.Text = "-"
                lbnTekuceStanje1.Text = "-"
                lbnKnjigStanje2.Text = "-"
                lbnTekuceStanje2.Text = "-"
                Exit Sub
            End If
            ProgressStanja.Visible = True
            ' Lets the progress indicator paint before the thread starts.
            ' PopulateStanjaArtiklaCallBack hides it again.
            Application.DoEvents()
            Dim sta As New classRMSta(Me, "StanjaPoSkladistima", Name)
            stanjeArtiklaThread = New Thread(Sub() sta.GetStanjaPoSkladistima(ZaSifru))
            ' As a background thread it does not keep the process alive if the form closes.
            stanjeArtiklaThread.IsBackground = True
            stanjeArtiklaThread.Name = "StanjeArtikla"
            stanjeArtiklaThread.Start()
        End If
    End Sub

    ''' <summary>
    ''' Sets labels directly, so it has to run on the UI thread. All four labels start at 0, so a
    ''' warehouse with no row still shows zero.
    ''' </summary>
    Friend Sub PopulateStanjaArtiklaCallBack(xDT As DataTable, msg As String)
        lbnKnjigStanje1.Text = FormatNumber(0, gK)
        lbnTekuceStanje1.Text = FormatNumber(0, gK)
        lbnKnjigStanje2.Text = FormatNumber(0, gK)
        lbnTekuceStanje2.Text = FormatNumber(0, gK)

        ' When a message is given, the rows are not read and only the warning is shown.
        If Not String.IsNullOrEmpty(msg) Then
            ProgressStanja.Visible = False
            WarningMessage(msg)
            Exit Sub
        End If
        For Each dRow As DataRow In xDT.Rows
            ' A row for _Konto fills the first pair of labels, and any other warehouse fills the
            ' second. With several other warehouses, the last row read wins.
            If dRow("RMZ_SKLADISTE") = _Konto Then
                lbnKnjigStanje1.Text = FormatNumber(dRow("STANJE"), gK)
                lbnTekuceStanje1.Text = FormatNumber(dRow("RASPOLOZIVO"), gK)
            Else
                lbnKnjigStanje2.Text = FormatNumber(dRow("STANJE"), gK)
                lbnTekuceStanje2.Text = FormatNumber(dRow("RASPOLOZIVO"), gK)
            End If
        Next
        ProgressStanja.Visible = False
    End Sub


#End Region

#Region "LokSmjer"

    Private Sub chkKolicina_CheckedChanged(sender As Object, e As EventArgs) Handles chkKolicina.CheckedChanged
        If chkKolicina.Checked = True Then
            lblKolicina.Text = LR(2038)
        Else
            lblKolicina.Text = LR(929)
        End If
    End Sub
#End Region

#Region "Dnevnik"

    ''' <summary>
    ''' The isLoading guard keeps the programmatic reloads below from re-entering this handler.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged
        If isLoading = True Then Exit Sub
        isLoading = True
        ' "Dnevnik" selects the journal view with the default background and myPRIKAZ 0. Any other
        ' value uses a LemonChiffon background and myPRIKAZ 1.
        If cboGodina.EditValue = "Dnevnik" Then
            TLV.Appearance.Empty.BackColor = _DefBGColor
            TLV.Appearance.Row.BackColor = _DefBGColor
            myPRIKAZ = 0
        Else
            TLV.Appearance.Empty.BackColor = System.Drawing.Color.LemonChiffon
            TLV.Appearance.Row.BackColor = System.Drawing.Color.LemonChiffon
            myPRIKAZ = 1
        End If
        ' Headers are reloaded synchronously, so the focused header is ready before its items are
        ' loaded.
        PopulateGridZaglavljaSinhrono()
        If GVZag.RowCount > 0 Then
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
        Else
            GCSta.DataSource = Nothing
            ButtonsEnabled()
        End If
        isLoading = False
    End Sub
#End Region

    Private Sub deDatum_Validating(sender As Object, e As CancelEventArgs) Handles deDatum.Validating
        Dim dt = CType(sender, DateEdit)
        ' An empty date is not checked. Any other value is passed to ProvjeriTekucuGodinu.
        If dt.EditValue <> Nothing Then
            ProvjeriTekucuGodinu(CDate(dt.EditValue))
        End If
    End Sub

    ''' <summary>
    ''' Opens a modeless MDI child for the focused header's parent ID, and only when the items grid
    ''' has rows.
    ''' </summary>
    Private Sub KontrolaCijenaIzvjestaj()
        If GVSta.RowCount = 0 Then Exit Sub
        If GVZag.FocusedRowHandle = -2147483648 Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        Dim dlg As New RMKontrolaCijenaForm(_vrstaDokumenta)
        dlg.MdiParent = MdiParent
        dlg.zagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
        dlg.Show()
    End Sub

#Region "Ostalo"
    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        Using n As New NapomeneForm
            n.SetNapomeneCallBack = AddressOf NapomeneCallBack
            n.VrstaPoziva = VrstaPozivaEnum.Sifra
            ' The note picker reports its choice through NapomeneCallBack while it is shown
            ' modally.
            n.ShowDialog(Me)
            n.Close()
        End Using
    End Sub

    ''' <summary>
    ''' A blank or whitespace-only note is replaced. Otherwise the chosen note is added on a new
    ''' line, so "A" plus "B" becomes "A", a line break, then "B".
    ''' </summary>
    Private Sub NapomeneCallBack(donesenaNapomena As String)
        If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
            txtNapomena.Text = donesenaNapomena
        Else
            txtNapomena.Text = txtNapomena.Text & vbNewLine & donesenaNapomena
        End If
    End Sub


    Private Sub cm_KnjigaRokova_Click(sender As Object, e As EventArgs) Handles cm_KnjigaRokova.Click
        KretanjeRokova()
    End Sub

    Private Sub KretanjeRokova()

        Dim Sifra As String = ""
        Try
            ' If reading the focused item's code fails, an empty code is passed instead and the
            ' window still opens.
            Sifra = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
        Catch ex As Exception
            Sifra = ""
        End Try


        ' The window is modeless and owned by this form, so it stays above it and closes with it.
        Dim frm As New KnjigaRokovaKretanje() With {
            .mySifra = Sifra,
            .Owner = Me}

        frm.Show()

    End Sub


    Private Sub cm_FEFOUnion_Click(sender As Object, e As EventArgs) Handles cm_FEFOUnion.Click
        If GVZag.FocusedRowHandle = -2147483648 Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        ' After Servisi(7) runs, the focused header's items are reloaded so the grid shows what it
        ' changed.
        Servisi(7)
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
    End Sub
#End Region

End Class
