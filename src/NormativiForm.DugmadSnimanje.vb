' Handles the grids, buttons and save paths of a two-level editor: a header grid (GVZag over
' dtZag) whose focused row fills an item grid (GVSta over dtSta). Header and item edits happen in
' overlay panels that LockBasicWindow shows, and it hides the browsing controls while one is open.
' Saving validates the panel, writes a DataRow locally and starts a background thread that saves
' it through classServisiRMSnimiAsync. SnimiZagEnd and SnimiStaEnd then apply the id and message
' they receive: on success they replace the temporary id, and on a message they remove the row.
' The isNew, zagid, staid and isLoading fields carry state between these steps.
#Region "Imports"

Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Serializing
Imports DevExpress.Utils.Text
Imports DevExpress.XtraBars
Imports DevExpress.XtraExport.Helpers
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports DevExpress.XtraNavBar.ViewInfo
Imports DevExpress.Data
Imports System.ServiceModel
Imports DevExpress.XtraPrinting
Imports DevExpress.Office.Utils
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.Data.TreeList
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns.ColumnGroupCollection
Imports LineWin.classServisi
Imports System.Web.Script.Serialization
#End Region

Partial Public Class NormativiForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Varijable"

#End Region

#Region "Events"
    ''' <summary>
    ''' Only the indicator cell whose handle is InvalidRowHandle, which is not a data row, is custom
    ''' drawn. The default look is painted first, then a red fill at alpha 100 so the default stays
    ''' visible through it. Width and height are cut by one before the border is drawn so its right
    ''' and bottom edges stay inside e.Bounds.
    ''' </summary>
    Private Sub GVZag_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        If e.RowHandle = GridControl.InvalidRowHandle Then
            e.Handled = True
            CType(e, CustomDrawObjectEventArgs).Painter.DrawObject(e.Info)
            Dim R As Rectangle = e.Bounds
            Using fillBrush As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(fillBrush, R)
            End Using
            R.Height = R.Height - 1
            R.Width = R.Width - 1
            e.Cache.DrawRectangle(Pens.Red, R)
        End If
    End Sub
    ''' <summary>
    ''' isLoading is True while SnimiZaglavlje adds a new row to dtZag, so that add does not reload
    ''' the items. Negative handles, such as group or filter rows, have no NOZ_ID, so the item grid
    ''' is emptied instead.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If isLoading Then
            Exit Sub
        End If
        If GVZag.FocusedRowHandle >= 0 Then
            PopulateGridStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, colNOZ_ID))
        Else
            GCSta.DataSource = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Enter edits and Delete removes the focused header, the same actions the buttons and
    ''' double-click reach.
    ''' </summary>
    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniZaglavlje()

            Case Keys.Delete
                BrisiZaglavlje()
        End Select
    End Sub
    ''' <summary>
    ''' Draws the same red indicator cell as the header grid, then numbers item rows from one: row
    ''' handle 0 shows "1" and handle 4 shows "5".
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = GridControl.InvalidRowHandle Then
            e.Handled = True
            CType(e, CustomDrawObjectEventArgs).Painter.DrawObject(e.Info)
            Dim R As Rectangle = e.Bounds
            Using fillBrush As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(fillBrush, R)
            End Using
            R.Height = R.Height - 1
            R.Width = R.Width - 1
            e.Cache.DrawRectangle(Pens.Red, R)
        End If

        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString()
        End If
    End Sub
    ''' <summary>
    ''' Enter opens the focused item for editing with the panel set up (True), and Delete removes
    ''' it.
    ''' </summary>
    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniStavku(True)

            Case Keys.Delete
                BrisiStavku()
        End Select
    End Sub
    ''' <summary>
    ''' Control.MousePosition is in screen coordinates, so it is converted to the grid's client
    ''' coordinates before hit testing. Only a real data row opens the editor, so double-clicking
    ''' headers or empty space does nothing.
    ''' </summary>
    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        Dim hi As GridHitInfo = GVSta.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        If hi.RowHandle >= 0 Then
            If GVSta.GetDataRow(hi.RowHandle) Is Nothing Then Exit Sub
            IzmjeniStavku(True)
        End If
    End Sub
    Private Sub GCZag_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick
        Dim hi As GridHitInfo = GVZag.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        If hi.RowHandle >= 0 Then
            If GVZag.GetDataRow(hi.RowHandle) Is Nothing Then Exit Sub
            IzmjeniZaglavlje()
        End If
    End Sub
    ''' <summary>
    ''' The left-button hit info is kept in the shared dragHitInfo field, and a right click opens
    ''' the column menu.
    ''' </summary>
    Private Sub GVZag_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown
        If e.Button = MouseButtons.Right Then
            gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New Point(e.X, e.Y)))
        ElseIf e.Button = MouseButtons.Left Then
            dragHitInfo = GVZag.CalcHitInfo(New Point(e.X, e.Y))
        End If
    End Sub
    Private Sub GVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVSta.MouseDown
        If e.Button = MouseButtons.Right Then
            gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New Point(e.X, e.Y)))
        End If
    End Sub
    ''' <summary>
    ''' The menu opens only when a column header is hit and appears at the hit point; clicks on
    ''' cells or rows show nothing.
    ''' </summary>
    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim menu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            menu.Init(hi)
            menu.Show(hi.HitPoint)
        End If
    End Sub
    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim menu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            menu.Init(hi)
            menu.Show(hi.HitPoint)
        End If
    End Sub

#Region "BarMenuClick"
    ''' <summary>
    ''' Saves the item and keeps the panel open for the next entry. In new mode the grid gets a data
    ''' source if it has none, the row just added is focused, and NovaStavka(False) prepares another
    ''' blank item without rebuilding the panel. In edit mode the focus moves to the next row. If
    ''' FocusedRowHandle does not change, the last row was saved, so the panel closes; otherwise
    ''' that next row is loaded for editing.
    ''' </summary>
    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click
        Dim temp As Boolean = SnimiStavku()
        If temp Then
            modPomocneFunkcije.Sviraj("STAVKA")
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    ' When dtSta has no schema, it is cloned from the cached tblNormSta table.
                    ' DataTable.Clone copies the structure and no rows.
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMServOffline.cachoNormativi.Tables("tblNormSta").Clone()
                        dtSta.Rows.Clear()
                    End If
                    GCSta.DataSource = dtSta
                End If
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex
                NovaStavka(False)
            Else
                Dim temp_long As Integer = GVSta.FocusedRowHandle
                GVSta.MoveNext()
                If temp_long = GVSta.FocusedRowHandle Then
                    SwitchControls(False)
                    LockBasicWindow(0)
                Else
                    myFasRowIndex = GVSta.FocusedRowHandle
                    IzmjeniStavku(False)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves the item and closes the panel. For a new item the row is found by its temporary staid
    ''' and selected, so it stays marked after the panel hides.
    ''' </summary>
    Private Sub btnSnimiStaZatvori_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSnimiStaZatvori.ItemClick
        Dim temp As Boolean = SnimiStavku()
        If temp Then
            modPomocneFunkcije.Sviraj("STAVKA")
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMServOffline.cachoNormativi.Tables("tblNormSta").Clone()
                        dtSta.Rows.Clear()
                    End If
                    GCSta.DataSource = dtSta
                End If
                GCSta.RefreshDataSource()
                myFasRowIndex = GVSta.LocateByValue(0, colNOS_ID, staid)
                GVSta.SelectRow(myFasRowIndex)
            End If
            SwitchControls(False)
            LockBasicWindow(0)
        End If
    End Sub
    ''' <summary>
    ''' Drops the entered item values and returns to browsing without saving anything.
    ''' </summary>
    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click
        ClearStavke()
        SwitchControls(False)
        LockBasicWindow(0)
        modPomocneFunkcije.Sviraj("OTKAZ")
    End Sub
    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZaglavlje()
    End Sub
    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub
    Private Sub btnNovaStavka_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub
    Private Sub btnIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        modPomocneFunkcije.Sviraj("IZLAZ")
        Me.Close()
    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj(0)
    End Sub
    Private Sub btnServisi_Click(sender As Object, e As EventArgs) Handles btnServisi.Click
    End Sub
    Private Sub btnSnimiIzgled_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub
    Private Sub btnDefaultIzgled_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub
    ''' <summary>
    ''' Empties the header DataView's RowFilter so every header row is listed, stores the empty
    ''' filter in myFilter, and refreshes the button states.
    ''' </summary>
    Private Sub btnPrikaziNeaktivne_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrikaziNeaktivne.ItemClick
        myFilter = String.Empty
        CType(GCZag.DataSource, DataView).RowFilter = myFilter
        ButtonsEnabled()
    End Sub
    Private Sub btnKopiranjeDokumenta_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKopiranjeDokumenta.ItemClick
        KopiranjeDokumenta()
    End Sub
#End Region

#Region "Snimi/Otkazi"

    ''' <summary>
    ''' For a new header, the item table is cleared because the new header has no items yet. Focus
    ''' then moves to the new-item button, so entering items can follow straight away.
    ''' </summary>
    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        Dim temp As Boolean = SnimiZaglavlje()
        If temp Then
            modPomocneFunkcije.Sviraj("STAVKA")
            LockBasicWindow(0)
            If isNew Then
                ButtonsEnabled()
                If Not dtSta Is Nothing Then
                    dtSta.Rows.Clear()
                End If
                btnNovaStavka.Focus()
            End If
        End If
    End Sub
    Private Sub btnOzkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click
        LockBasicWindow(0)
        modPomocneFunkcije.Sviraj("OTKAZ")
    End Sub
    ''' <summary>
    ''' Returns True once the checks pass and the background save has started. The server's answer
    ''' arrives later through SnimiZagEnd, so True does not mean the save succeeded. Users below
    ''' PravaKorisnika.Upisivanje get a warning and False.
    ''' </summary>
    Private Function SnimiZaglavlje() As Boolean
        SnimiZaglavlje = False
        If trenutnoPravo < PravaKorisnika.Upisivanje Then
            If isNew Then
                modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR(2179)) ' nemate pravo upisivanja novog normativa
            Else
                modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR(2169)) ' nemate pravo izmjene postojeceg normativa
            End If
            Exit Function
        End If
        Dim temp As Boolean = True
        Dim textError As String = ""
        Dim firstFocus As Control = Nothing
        ' Missing-field messages share one LR(176) heading, and each field adds a " - label" line.
        ' Focus goes to the first bad field. For example, an empty code and a zero quantity give
        ' the heading, then the code label, then the quantity label, and focus lands on txtSifra2.
        If txtSifra2.Text = "" Then
            textError = modPomocneFunkcije.LR(176) & vbNewLine
            textError = textError & " - " & lblSifra2.Text & vbNewLine
            firstFocus = txtSifra2
        End If

        If ceKolicina2.EditValue = 0D Then
            If String.IsNullOrEmpty(textError) Then
                textError = modPomocneFunkcije.LR(176) & vbNewLine
                firstFocus = ceKolicina2
            End If
            textError = textError & " - " & lblKolicina2.Text & vbNewLine
        End If

        ' A code that was typed but did not resolve to a name in lbnSifra2 is reported under the
        ' LR(177) heading.
        If String.IsNullOrWhiteSpace(lbnSifra2.Text) And Not String.IsNullOrWhiteSpace(txtSifra2.Text) Then
            textError = textError & modPomocneFunkcije.LR(177) & vbNewLine 'neispravno popunjeno:
            textError = textError & " - " & lblSifra2.Text & vbNewLine
            If firstFocus Is Nothing Then firstFocus = txtSifra2
        End If

        If textError <> "" Then
            modPomocneFunkcije.WarningMessage(textError & vbNewLine & modPomocneFunkcije.LR(352))
            firstFocus.Focus()
            Exit Function
        End If

        ' Single quotes are doubled so the code is a valid string literal in the DataTable.Select
        ' filter. When editing, the row's own NOZ_ID is excluded so it is not counted as its own
        ' duplicate.
        Dim temprows() As DataRow
        If isNew Then
            temprows = dtZag.Select("NOZ_SIFRA='" & txtSifra2.Text.Replace("'", "''") & "'")
        Else
            temprows = dtZag.Select("NOZ_SIFRA='" & txtSifra2.Text.Replace("'", "''") & "' AND NOZ_ID<>" & zagid)
        End If

        Dim zakljucano As Short
        ' The loop returns on the first match, so any duplicate code stops the save. The warning
        ' text is chosen by nozVrsta.
        For Each trw As DataRow In temprows
            If nozVrsta = 0 Then
                modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR(1919)) ' Normativ sa uziast sirovina sa unesenom sifrom vec postoji!
            ElseIf nozVrsta = 1 Then
                modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR(2561)) ' Normativ sa transportnim troskovima sa unesenom sifrom vec postoji!
            Else
                modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR(1919)) ' Normativ sa uziast sirovina sa unesenom sifrom vec postoji!
            End If
            txtSifra2.Focus()
            Return False
        Next

        ' For nozVrsta 0, a quantity above 1 needs confirmation. ShowYesNo reports the answer
        ' through the shared gYesNo value, and NO sends focus back to the quantity field.
        If nozVrsta = 0 AndAlso ceKolicina2.EditValue > 1 Then
            modPomocneFunkcije.ShowYesNo(modPomocneFunkcije.LR(1922), modPomocneFunkcije.LR(1923), "lorneTra EDI", False)
            If gYesNo = ENUM_YES_NO.NO Then
                ceKolicina2.Focus()
                Exit Function
            End If
        End If

        Cursor.Current = Cursors.WaitCursor

        textError = String.Empty
        ' The lock checkbox is stored in NOZ_SKLADISTE as 1 or 0. NovaStavka refuses to add items
        ' to a header whose value is not 0.
        zakljucano = 0
        If ceZakljucaj.Checked Then zakljucano = 1

        ' A new header starts as a detached row from NewRow. An existing one is looked up by
        ' primary key through Rows.Find, so dtZag must have NOZ_ID as its key.
        Dim obj As DataRow
        If isNew Then
            obj = dtZag.NewRow()
        Else
            obj = dtZag.Rows.Find(zagid)
            obj.AcceptChanges()
        End If
        obj.Item("NOZ_ID") = zagid
        obj.Item("NOZ_SKLADISTE") = zakljucano
        obj.Item("NOZ_SIFRA") = txtSifra2.Text
        ' The quantity is rounded to gK decimals with FMDec before it is stored.
        obj.Item("NOZ_KOLICINA") = modPomocneFunkcije.FMDec(ceKolicina2.EditValue, gK)
        obj.Item("NOZ_VRSTA") = nozVrsta
        obj.Item("NOZ_AKTIVNO") = ceAktivno.Checked
        obj.Item("ART_NAZIV") = myArtikalStruktura.Naziv
        obj.Item("ART_JM") = myArtikalStruktura.JM
        obj.Item("ART_KATBR") = myArtikalStruktura.KatBr
        obj.Item("NOZ_TIP") = mruTipNormativa.Text

        ' The constructor argument 0 is used for the header save and 1 for the item save. The
        ' thread is a background thread, so it does not keep the process alive when the form's
        ' application exits.
        Dim operativniWinServis As classServisiRMSnimiAsync = New classServisiRMSnimiAsync(Me, 0, Me.Name)

        SnimiZagThread = New Thread(Sub() operativniWinServis.SnimiNormZag(obj))
        SnimiZagThread.Name = "SnimiNormZag"
        SnimiZagThread.IsBackground = True
        SnimiZagThread.Start()
        Cursor.Current = Cursors.Default
        ' A new header row is added only after the save thread has started. isLoading suppresses
        ' the item reload during the add, and the row is then found by its temporary zagid and
        ' focused.
        If isNew Then
            isLoading = True
            dtZag.Rows.Add(obj)
            isLoading = False
            GCZag.RefreshDataSource()
            myFazRowIndex = GVZag.LocateByValue(0, colNOZ_ID, zagid)
            GVZag.FocusedRowHandle = myFazRowIndex
        End If
        SnimiZaglavlje = temp
    End Function
    ''' <summary>
    ''' Finds the header row by OldID. A non-blank sMessage means failure: the row is deleted and
    ''' the message shown. A numeric message is read as an LR text id; other text is prefixed with
    ''' "CallBack: ". LocateByValue returns Integer.MinValue when nothing matches, so nothing is
    ''' deleted or updated in that case.
    ''' </summary>
    Friend Sub SnimiZagEnd(OldID As Integer, newID As Integer, sMessage As String)
        Dim irow As Integer = GVZag.LocateByValue(0, colNOZ_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If irow <> Integer.MinValue AndAlso irow >= 0 Then
                GVZag.DeleteRow(irow)
            End If
            If IsNumeric(sMessage) Then
                modPomocneFunkcije.ErrorMessage(modPomocneFunkcije.LR(CInt(sMessage)))
            Else
                modPomocneFunkcije.ErrorMessage("CallBack: " & sMessage)
            End If
            Exit Sub
        End If

        ' On success the grid cell and the dtZag row both receive newID. AcceptChanges leaves the
        ' changed row marked as unchanged. Enabling btnNovaStavka allows items to be added under
        ' the saved header.
        If irow <> Integer.MinValue AndAlso irow >= 0 Then
            GVZag.SetRowCellValue(irow, colNOZ_ID, newID)
            btnNovaStavka.Enabled = True
            If OldID <> newID Then
                Try
                    Dim mydr As DataRow = dtZag.Rows.Find(OldID)
                    If Not mydr Is Nothing Then
                        mydr.Item("NOZ_ID") = newID
                        mydr.AcceptChanges()
                    End If
                Catch ex As Exception
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Works like SnimiZaglavlje, but only the code and the quantity text are required. There is no
    ''' duplicate or confirmation check, and the quantity is stored as entered, without FMDec
    ''' rounding.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        SnimiStavku = False
        If trenutnoPravo < PravaKorisnika.Upisivanje Then
            If isNew Then
                modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR(2180)) ' nemate pravo upisivanja nove stavke normativa
            Else
                modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR(2180)) ' nemate pravo izmjene postojece stavke normativa
            End If
            Exit Function
        End If
        Dim temp As Boolean = True
        Dim textError As String = ""
        Dim firstFocus As Control = Nothing
        If txtSifra.Text = "" Then
            textError = modPomocneFunkcije.LR(176) & vbNewLine
            textError = textError & " - " & lblSifra.Text & vbNewLine
            firstFocus = txtSifra
        End If
        If ceKolicina.Text = "" Then
            If textError = "" Then
                textError = modPomocneFunkcije.LR(176) & vbNewLine
                firstFocus = ceKolicina
            End If
            textError = textError & " - " & lblKolicina.Text & vbNewLine
        End If

        If textError <> "" Then
            modPomocneFunkcije.WarningMessage(textError & vbNewLine & modPomocneFunkcije.LR(352))
            firstFocus.Focus()
            Exit Function
        End If
        Dim obj As DataRow
        If isNew Then
            obj = dtSta.NewRow()
        Else
            obj = dtSta.Rows.Find(staid)
            obj.AcceptChanges()
        End If

        obj.Item("NOS_ID") = staid
        obj.Item("NOZ_ID") = zagid
        obj.Item("NOS_SIFRA") = txtSifra.Text
        obj.Item("NOS_KOL") = ceKolicina.EditValue
        ' The index of the selected cost-type radio button is stored as the item kind.
        obj.Item("NOS_VRSTASTAVKE") = rgVrstaTroska.SelectedIndex
        obj.Item("ART_NAZIV") = myArtikalStruktura.Naziv
        obj.Item("ART_KATBR") = myArtikalStruktura.KatBr
        obj.Item("ART_JM") = myArtikalStruktura.JM
        obj.Item("ART_GRUPA") = myArtikalStruktura.GrupaID
        obj.Item("AGP_NAZIV") = myArtikalStruktura.GrupaNaziv

        ' A new row is added before the save starts: the background thread reads it.
        If isNew Then
            dtSta.Rows.Add(obj)
            GCSta.RefreshDataSource()
            myFasRowIndex = GVSta.LocateByValue(0, colNOS_ID, staid)
            GVSta.FocusedRowHandle = myFasRowIndex
        End If
        Dim operativniWinServis As classServisiRMSnimiAsync = New classServisiRMSnimiAsync(Me, 1, Me.Name)

        SnimiStaThread = New Thread(Sub() operativniWinServis.SnimiNormSta(obj))
        SnimiStaThread.Name = "SnimiNormSta"
        SnimiStaThread.IsBackground = True
        SnimiStaThread.Start()

        SnimiStavku = temp
    End Function
    ''' <summary>
    ''' Works like SnimiZagEnd for items. The view handle is mapped through GetDataSourceRowIndex to
    ''' the dtSta row, because sorting or filtering can make the grid order differ from the table
    ''' order. NOS_ID is then updated in both the table and the view.
    ''' </summary>
    Friend Sub SnimiStaEnd(OldID As Integer, newID As Integer, sMessage As String)
        Dim irow As Integer = GVSta.LocateByValue(0, colNOS_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If irow <> Integer.MinValue AndAlso irow >= 0 Then
                GVSta.DeleteRow(irow)
            End If
            If IsNumeric(sMessage) Then
                modPomocneFunkcije.ErrorMessage(modPomocneFunkcije.LR(CInt(sMessage)))
            Else
                modPomocneFunkcije.ErrorMessage("CallBack: " & sMessage)
            End If
            Exit Sub
        End If

        If irow <> Integer.MinValue AndAlso irow >= 0 Then
            Dim dtrow As Integer = GVSta.GetDataSourceRowIndex(irow)
            dtSta.Rows(dtrow).Item("NOS_ID") = newID
            GVSta.SetRowCellValue(irow, colNOS_ID, newID)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Resets the header panel: the quantity defaults to 1 rounded to gK decimals, the header is
    ''' active and unlocked, and the name label is empty.
    ''' </summary>
    Private Sub ClearZaglavlje()
        txtSifra2.Text = String.Empty
        ceKolicina2.EditValue = modPomocneFunkcije.FMDec(1D, gK)
        ceAktivno.Checked = True
        lbnSifra2.Text = String.Empty
        mruTipNormativa.Text = String.Empty
        ceZakljucaj.Checked = False
    End Sub
    ''' <summary>
    ''' The item quantity resets to 0 with gK decimals, while the percentage field always uses 3
    ''' decimals.
    ''' </summary>
    Private Sub ClearStavke()
        txtSifra.Text = String.Empty
        lbnNaziv.Text = String.Empty
        ceKolicina.EditValue = modPomocneFunkcije.FMDec(0D, gK)
        ceKolicinaPosto.EditValue = modPomocneFunkcije.FMDec(0D, 3)
        rgVrstaTroska.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Mode 0 returns to browsing, mode 1 shows the header panel and mode 2 shows the item panel.
    ''' In modes 1 and 2 the panel sits at the top-left corner, CancelButton is set so Escape
    ''' cancels that panel, and Escape returns to exit only in mode 0. Any mode other than 0 hides
    ''' the split container and the navigation buttons. It also takes the item grid out of the tab
    ''' order, so Tab stays inside the open panel.
    ''' </summary>
    Private Sub LockBasicWindow(iNacin As Short)
        Select Case iNacin
            Case 0
                pnlZag.Visible = False
                pnlSta.Visible = False
                Me.CancelButton = btnIzlaz
            Case 1
                pnlZag.Location = New Point(0, 0)
                pnlZag.Visible = True
                pnlZag.BringToFront()
                Me.CancelButton = btnOtkaziZag
            Case 2
                pnlSta.Location = New Point(0, 0)
                pnlSta.Visible = True
                pnlSta.BringToFront()
                Me.CancelButton = btnOtkaziSta
        End Select
        If iNacin = 0 Then
            SCC.Visible = True
            btnNovoZaglavlje.Visible = True
            btnIzmjeniZaglavlje.Visible = True
            btnIzmjeniStavku.Visible = True
            btnNovaStavka.Visible = True
            btnServisi.Visible = True
            btnIzlaz.Visible = True
            btnPrint.Visible = True
            GCSta.TabStop = True
        Else
            SCC.Visible = False
            btnNovoZaglavlje.Visible = False
            btnIzmjeniZaglavlje.Visible = False
            btnIzmjeniStavku.Visible = False
            btnNovaStavka.Visible = False
            btnServisi.Visible = False
            btnIzlaz.Visible = False
            btnPrint.Visible = False
            GCSta.TabStop = False
        End If
    End Sub
#Region "Novo Stavka/Zaglavlje"
    ''' <summary>
    ''' The Enabled check also covers keyboard paths, which do not go through the button. Each new
    ''' header gets a temporary id from NewInt. Column filters are cleared so none can hide the row
    ''' that will be added.
    ''' </summary>
    Private Sub NovoZaglavlje()
        If Not btnNovoZaglavlje.Enabled Then Exit Sub
        If trenutnoPravo < PravaKorisnika.Upisivanje Then
            modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR(2179)) ' nemate pravo upisivanja novog normativa
            Exit Sub
        End If

        ClearZaglavlje()
        isNew = True
        zagid = modPomocneFunkcije.NewInt()
        myFazRowIndex = 0
        GVZag.ClearColumnsFilter()
        LockBasicWindow(1)
        txtSifra2.Focus()
        txtSifra2.Select()

        isLoading = False
    End Sub
    ''' <summary>
    ''' pritisnutoJeDugme is True when a button or key starts the entry and False when
    ''' btnSnimiSta_Click continues an open panel. In that second case the filter clearing and the
    ''' panel setup are skipped. A header must be focused; the invalid handle and the auto-filter
    ''' row are rejected.
    ''' </summary>
    Private Sub NovaStavka(pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme AndAlso Not btnNovaStavka.Enabled Then Exit Sub
        If trenutnoPravo < PravaKorisnika.Upisivanje Then
            modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR(2180)) ' nemate pravo upisivanja nove stavke normativa
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or (CInt(GVZag.FocusedRowHandle) = GridControl.AutoFilterRowHandle) Then Exit Sub
        zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colNOZ_ID)
        ClearStavke()

        ' A header whose NOZ_SKLADISTE is not 0, which is the value stored when locking was
        ' checked, accepts no new items.
        Dim ndd As Short = GVZag.GetFocusedRowCellValue(colNOZ_SKLADISTE)
        If ndd <> 0 Then
            modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR(3178))
            Exit Sub
        End If

        Dim tmpFilterString As String = modPomocneFunkcije.NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colNOZ_TIP))

        If (pritisnutoJeDugme) Then
            GVSta.ClearColumnsFilter()
            SwitchControls(True)
            LockBasicWindow(2)
            myFasRowIndex = 0
        End If
        ' The NOZ_TIP value "proc", in any letter case, shows the percentage editor and takes the
        ' quantity out of the tab order. Any other non-blank type hides the percentage editor and
        ' puts the quantity back. A blank type leaves both as they were.
        If Not String.IsNullOrWhiteSpace(tmpFilterString) Then
            If tmpFilterString.ToLower() = "proc" Then
                ceKolicinaPosto.Visible = True
                ceKolicina.TabStop = False
            Else
                ceKolicina.TabStop = True
                ceKolicinaPosto.Visible = False
            End If
        End If

        isNew = True
        staid = modPomocneFunkcije.NewInt()

        txtSifra.Focus()
        txtSifra.Select()

    End Sub
#End Region

#End Region

#Region "CallBack"

#End Region

End Class
