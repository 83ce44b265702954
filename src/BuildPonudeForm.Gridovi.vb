' Runs the browsing side of the form as a master-detail chain: the TLV tree sets `_Konto`, which
' filters the header grid (GVZag), and the focused header row fills the item grid (GVSta), with a
' norms grid (GVNorme) driven by `staID`. Each repopulation ends in ButtonsEnabled, so the toolbar
' follows the current row counts. The tree and header focus handlers return at once while
' `isLoading` is set, so they have no effect during loading. The file also sets captions through
' LR, builds the lookup editors, manages the linked document from the header context menu, and
' prints the "RAD" table of the focused header.
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Localization

Partial Public Class BuildPonudeForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Assigns every caption and label text from LR numbers and sets the two XML file paths in the
    ''' user's Documents folder. It only sets display text and paths and loads no data, so it can
    ''' run before any grid is filled.
    ''' </summary>
    Private Sub Resursi()
        Text = LR(1417, -1)
        colKonto.Caption = LR(1040, -1)
        cm_PreuzmiNC.Visible = True
        cm_autoFakture.Visible = True
        btnServisKreiranjeStornoFakture.Visibility = BarItemVisibility.Always
        putDoXMLZag = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_PonudeZag.xml"
        putDoXMLSta = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_PonudaSta.xml"

        ' The DOCFLAG column header is left blank on purpose, so that column shows no title text.
        col_DOCFLAG.Caption = ""
        colKonto.Caption = LR(1040, -1) '"Konto"
        colBroj.Caption = LR(369, -1)
        colDatum.Caption = LR(261, -1)
        colNazivPonude.Caption = LR(336, -1)
        colKoef.Caption = LR(306, -1)
        colP_SIFRA.Caption = LR(452, -1)
        colP_NAZIV.Caption = LR(251, -1)
        colDinPocetak.Caption = LR(1453, -1)
        colDinKraj.Caption = LR(1454, -1)

        colRBR.Caption = LR(481, -1)
        colNAZIV.Caption = LR(336, -1)
        colJM.Caption = LR(1073, -1)
        colKOL.Caption = LR(929, -1)
        colCijena.Caption = LR(922, -1)
        colIznos.Caption = LR(709, -1)

        btnNovoZaglavlje.Text = LR(2335, 5)
        btnIzmjeniZaglavlje.Text = LR(2353, 9)
        btnNovaStavka.Text = LR(430, 5)
        btnIzmjeniStavku.Text = LR(2377, 9)
        btnPrint.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)
        btnIzlaz.Text = LR(56, 0)
        btnKnjizi.Text = LR(457, 0)

        btnSnimiIzgled.Caption = LR(61, 0)
        btnDefaultIzgled.Caption = LR(62, 0)
        btnServisKreiranjeStornoFakture.Caption = LR(1281, -1)

        btnPrintRadAll.Caption = LR(1374, 1)
        btnPrintMaterijalAll.Caption = LR(1382, -1)
        btnPrintMasineAll.Caption = LR(195, -1)
        btnDinPlan.Caption = LR(1452, -1)
        ' These three "Only" captions join two LR texts with " - ", so they read as the matching
        ' "All" caption followed by a second qualifier.
        btnPrintRadOnly.Caption = LR(1374, 1) & " - " & LR(2570, -1)
        btnPrintMaterijalOnly.Caption = LR(1382, -1) & " - " & LR(2570, -1)
        btnPrintMasineOnly.Caption = LR(195, -1) & " - " & LR(2570, -1)

        cm_new.Text = LR(157, -1)
        cm_view.Text = LR(1189, -1)
        cm_SerBr.Text = LR(2376, -1)
        cm_kopiranje.Text = LR(1849, -1)
        cm_PreuzmiNC.Text = LR(1000, -1)
        cm_autoFakture.Text = LR(1468, -1)
        cm_KreirajStornoDok.Text = LR(1281, -1)

        btnSnimiZag.Text = LR(162, 0)
        btnOtkaziZag.Text = LR(15, 0)
        lblBroj.Text = LR(369, -1)
        lblDatum.Text = LR(261, -1)
        lblNaziv.Text = LR(336, -1)
        lblPartner.Text = LR(452, -1)
        lblNapomena.Text = LR(290, -1)
        lblKoef.Text = LR(306, -1)

        lblRBr.Text = LR(481, -1)
        lblJM.Text = LR(1073, -1)
        lblKol.Text = LR(929, -1)
        lblCijena.Text = LR(922, -1)
        lblKooperant.Text = LR(1574, -1)
        lblVrsta.Text = LR(350, -1)
        lblIznos.Text = LR(709, -1)
        lblDinPocetak.Text = LR(1453, -1)
        lblDinKraj.Text = LR(1454, -1)
        lblNS.Text = LR(1365, -1)
        lblRadnici.Text = LR(2698, -1)

        colNormaID.Caption = LR(1365, -1)
        colNazivNorme.Caption = LR(336, -1)
        colJMNorme.Caption = LR(1073, -1)
        colKoefRad.Caption = LR(1495, -1)
        colKoefMat.Caption = LR(1496, -1)

        btnSnimiSta.Text = LR(162, 0)
        btnOtkaziSta.Text = LR(15, 0)

        colA1.Caption = LR(1374, -1)
        colA2.Caption = LR(1365, -1)
        colA3.Caption = LR(922, -1)
        colA4.Caption = LR(709, -1)
        colB1.Caption = LR(1382, -1)
        colB2.Caption = LR(336, -1)
        colB3.Caption = LR(1073, -1)
        colB4.Caption = LR(922, -1)
        colB5.Caption = LR(1365, -1)
        colB6.Caption = LR(709, -1)
        colC1.Caption = LR(1852, -1)
        colC2.Caption = LR(336, -1)
        colC3.Caption = LR(1073, -1)
        colC4.Caption = LR(922, -1)
        colC5.Caption = LR(1365, -1)
        colC6.Caption = LR(709, -1)
        ' The total label starts empty here.
        lblUkupno.Text = ""

    End Sub

    ''' <summary>
    ''' Turns the toolbar on or off from the row counts, so it must be called again after any grid
    ''' is refilled. Header-level actions need at least one header row. Editing an item and printing
    ''' need at least one item row. New header is always enabled.
    ''' </summary>
    Private Sub ButtonsEnabled()
        btnNovoZaglavlje.Enabled = True
        If GVZag.RowCount > 0 Then
            btnIzmjeniZaglavlje.Enabled = True
            btnServisi.Enabled = True
            btnNovaStavka.Enabled = True
            btnKnjizi.Enabled = True
        Else
            btnIzmjeniZaglavlje.Enabled = False
            btnServisi.Enabled = False
            btnNovaStavka.Enabled = False
            btnKnjizi.Enabled = False
        End If

        If GVSta.RowCount > 0 Then
            btnIzmjeniStavku.Enabled = True
            btnPrint.Enabled = True
        Else
            btnIzmjeniStavku.Enabled = False
            btnPrint.Enabled = False
        End If

        If GetUser.UserRights(gFirmaGUID).mnuBuild Then

        End If

    End Sub

    '#Region "TLV"
    Private Sub PopulateTLV()

        ' Keeps `dsTLV` at exactly one table. A refresh removes the old table at index 0 before
        ' adding the new one, so `Tables(0)` below always refers to the fresh data.
        If dsTLV.Tables.Count = 0 Then
            dsTLV.Tables.Add(classSklad.PopulateSkladistaTLV(3, False, -1))
        Else
            dsTLV.Tables.RemoveAt(0)
            dsTLV.Tables.Add(classSklad.PopulateSkladistaTLV(3, False, -1))
        End If

        ' The tree binds to a DataView sorted by ID rather than to the raw table, so node order
        ' follows ID and not the order the rows were returned in.
        Dim dvm As New DataViewManager(dsTLV)
        dvTLV = dvm.CreateDataView(dsTLV.Tables(0))
        dvTLV.Sort = "ID"

        TLV.DataSource = dvTLV
        ButtonsEnabled()
    End Sub

    Private Sub TLV_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
        If isLoading Then Exit Sub

        ' The display text of the konto column becomes the header filter. The value "0" is
        ' replaced by "%" before it reaches PopulateGridZag, while PostaviPravo receives the raw
        ' node value and not the display text.
        _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_KONTO)
        If _Konto = "0" Then _Konto = "%"
        PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_KONTO))

        PopulateGridZaglavlja()
    End Sub
    '#End Region

    '#Region "GridZaglavlja"
    Private Sub PopulateGridZaglavlja()

        ' Rebinds the header grid to the headers for the current `_Konto`, then recalculates the
        ' buttons for the new row count.
        Dim dt As DataTable = classBuildPonudeZag.PopulateGridZag(_Konto).Tables(0)
        GCZag.DataSource = dt
        dt.Dispose()
        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Clears the item grid when there are no headers or the focused handle is the invalid handle
    ''' (Integer.MinValue). Otherwise it loads the items of header `ZagID` into the field `dtSta`,
    ''' which stays available to other members of the form.
    ''' </summary>
    Private Sub PopulateGridStavke(ZagID As Integer)
        If GVZag.RowCount > 0 Then
            If GVZag.FocusedRowHandle = Integer.MinValue Then
                GCSta.DataSource = Nothing
            Else
                dtSta = classBuildPonudeSta.PopulateGridSta(ZagID).Tables(0)
                GCSta.DataSource = dtSta
            End If
        Else
            GCSta.DataSource = Nothing
        End If
        ButtonsEnabled()
    End Sub

    Private Sub PopulateGridNorme()
        ' When `staID` equals Nothing (for a numeric type, zero), no item is selected, so the
        ' norms grid is emptied instead of queried.
        If staID = Nothing Then
            GCNorme.DataSource = Nothing
            Exit Sub
        End If

        Dim s As New classBuildPonudeStaNorme
        Dim dt As DataTable = s.PopulateGridStaNorme(staID).Tables(0)
        GCNorme.DataSource = dt
        s.Dispose()

    End Sub

    '#End Region

    '#Region "GridZaglavlja"
    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        ' Integer.MinValue is the invalid row handle, which the row indicator uses for its
        ' top-left corner cell above the row numbers. The default look is drawn first, then a
        ' translucent red fill (alpha 100 of 255) is laid over it. `e.Handled` stops the grid from
        ' painting over it.
        If e.RowHandle = Integer.MinValue Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds
            Using b As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(b, r)
            End Using
            ' The rectangle is shrunk by one pixel in each direction so the right and bottom edges
            ' of the red border fall inside the cell bounds.
            r.Height -= 1
            r.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
    End Sub

    ''' <summary>
    ''' Only non-negative handles are data rows, so group rows and the invalid handle clear the
    ''' items instead of loading them. The `colPonuda` value is passed as the header ID, and
    ''' `colKonto` sets the rights for that row.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If isLoading Then Exit Sub
        If GVZag.FocusedRowHandle >= 0 Then
            PopulateGridStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, colPonuda))
            PostaviPravo(GVZag.GetRowCellValue(e.FocusedRowHandle, colKonto))
        Else
            GCSta.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Enter opens the focused header for editing and Delete removes it, the same actions as the
    ''' toolbar and double-click.
    ''' </summary>
    Private Sub GVZag_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniZaglavlje()
            Case Keys.Delete
                BrisiZaglavlje()
        End Select
    End Sub
    '#End Region

    '#Region "GridStavke"
    Private Sub GVSta_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        ' Same corner-cell marking as the header grid, so both grids mark that cell alike.
        If e.RowHandle = Integer.MinValue Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds
            Using b As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(b, r)
            End Using
            r.Height -= 1
            r.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
    End Sub

    Private Sub GVSta_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniStavku()
            Case Keys.Delete
                BrisiStavku()
        End Select
    End Sub

    ''' <summary>
    ''' Converts the mouse position to grid coordinates and acts only when a data row with a DataRow
    ''' was hit. Double-clicks on headers, group rows or empty space exit without opening the
    ''' editor.
    ''' </summary>
    Private Sub GCSta_DoubleClick(sender As Object, e As System.EventArgs) Handles GCSta.DoubleClick
        Dim hInfo As GridHitInfo = GVSta.CalcHitInfo(TryCast(sender, Control).PointToClient(MousePosition))
        If hInfo.RowHandle >= 0 Then
            Dim row As DataRow = GVSta.GetDataRow(hInfo.RowHandle)
            If row Is Nothing Then Return
        Else
            Exit Sub
        End If

        IzmjeniStavku()
    End Sub

    Private Sub GCZag_DoubleClick(sender As Object, e As System.EventArgs) Handles GCZag.DoubleClick
        Dim hInfo As GridHitInfo = GVZag.CalcHitInfo(TryCast(sender, Control).PointToClient(MousePosition))
        If hInfo.RowHandle >= 0 Then
            Dim row As DataRow = GVZag.GetDataRow(hInfo.RowHandle)
            If row Is Nothing Then Return
        Else
            Exit Sub
        End If

        IzmjeniZaglavlje()
    End Sub

    ''' <summary>
    ''' Only the right button is handled. The hit info is worked out from the click point and passed
    ''' on, and the menu opens only over a column header.
    ''' </summary>
    Private Sub GVZag_MouseDown(sender As System.Object, e As MouseEventArgs) Handles GVZag.MouseDown
        If e.Button = MouseButtons.Right Then
            gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New Point(e.X, e.Y)))
        End If
    End Sub

    Private Sub GVSta_MouseDown(sender As System.Object, e As MouseEventArgs) Handles GVSta.MouseDown
        If e.Button = MouseButtons.Right Then
            gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New Point(e.X, e.Y)))
        End If
    End Sub

    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        ' A new GridViewGoreLijevoMenu is built for each right-click on a column header and shown
        ' at the hit point. Any other hit test shows nothing.
        If hi.HitTest = GridHitTest.Column Then
            Dim containerMenu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            containerMenu.Init(hi)
            containerMenu.Show(hi.HitPoint)
        End If
    End Sub

    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim containerMenu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            containerMenu.Init(hi)
            containerMenu.Show(hi.HitPoint)
        End If
    End Sub


    '#End Region

    Private Sub GVNorme_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GVNorme.CellValueChanged
    End Sub

    ''' <summary>
    ''' In the norms grid Enter does nothing, and only Delete acts, by removing the focused norm.
    ''' </summary>
    Private Sub GVNorme_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GVNorme.KeyDown
        Select Case e.KeyCode
            Case Is = Keys.Enter
            Case Is = Keys.Delete
                BrisiStavkuNormu()
        End Select
    End Sub

    '#Region "CUSTOMIZACIJA GRIDA"
    Private Sub GRID_ShowCustomizationForm(sender As Object, e As EventArgs) Handles GVZag.ShowCustomizationForm
        ' Replaces the title of the column customization window of the header grid.
        CType(GVZag.CustomizationForm, XtraForm).Text = LR(138, -1)
    End Sub

    Private Sub GRID_ShowGridMenu(sender As Object, e As PopupMenuShowingEventArgs) Handles GVZag.PopupMenuShowing
        ' Menu captions are replaced by position only when gLanguage is not "english" (compared in
        ' lower case). This assumes the column menu has at least 9 items, the menu over a grouped
        ' column in the group panel at least 11, and the empty group panel menu at least 4, in the
        ' grid's own item order.
        If Not gLanguage.ToLower = "english" Then
            If e.HitInfo.InColumn Then
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(0).Caption = LR(612, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(1).Caption = LR(616, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(2).Caption = LR(621, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(3).Caption = LR(641, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(4).Caption = LR(642, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(5).Caption = LR(643, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(6).Caption = LR(138, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(7).Caption = LR(646, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(8).Caption = LR(650, -1)
            ElseIf e.HitInfo.InGroupColumn AndAlso e.HitInfo.InGroupPanel Then
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(0).Caption = LR(683, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(1).Caption = LR(684, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(2).Caption = LR(612, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(3).Caption = LR(616, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(4).Caption = LR(621, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(5).Caption = LR(654, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(6).Caption = LR(712, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(7).Caption = LR(642, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(8).Caption = LR(643, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(9).Caption = LR(138, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(10).Caption = LR(650, -1)
            ElseIf Not e.HitInfo.InGroupColumn AndAlso e.HitInfo.InGroupPanel Then
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(0).Caption = LR(683, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(1).Caption = LR(684, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(2).Caption = LR(712, -1)
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(3).Caption = LR(642, -1)
            End If
        End If
    End Sub
    '#End Region


    Private Sub PopulateRepository()
        ' Binds partners to `cboKooperant` with a blank row inserted at index 0, so a user can
        ' pick "no partner", which stores the value "". Only the name column is shown, 80 pixels
        ' wide.
        Dim dt As New DataTable
        dt = classPartneri.PopulateGrid().Tables(0)
        Dim newRow As DataRow = dt.NewRow()
        newRow("P_SIFRA") = ""
        newRow("P_NAZIV") = ""
        dt.Rows.InsertAt(newRow, 0)
        cboKooperant.Properties.DataSource = dt
        cboKooperant.Properties.DisplayMember = "P_NAZIV"
        cboKooperant.Properties.ValueMember = "P_SIFRA"
        Dim lci = New LookUpColumnInfo("P_NAZIV", "", 80)
        cboKooperant.Properties.Columns.Add(lci)
        dt.Dispose()

        ' The type lookup is built in memory with two choices, 0 and 1, stored as Int16 values
        ' with LR texts as display.
        Dim dtVrsta As New DataTable
        dtVrsta.Columns.Add("VM", Type.GetType("System.Int16"))
        dtVrsta.Columns.Add("DM", Type.GetType("System.String"))
        dtVrsta.Rows.Add(0, LR(1212, -1))
        dtVrsta.Rows.Add(1, LR(1856, -1))
        cboVrsta.Properties.DataSource = dtVrsta
        cboVrsta.Properties.ValueMember = "VM"
        cboVrsta.Properties.DisplayMember = "DM"
        lci = New LookUpColumnInfo("DM", "", 80)
        cboVrsta.Properties.Columns.Add(lci)
        dtVrsta.Dispose()

        ' The default is set as CShort(0) so its type matches the Int16 value column; a plain
        ' Integer 0 would not match any row in the lookup.
        cboVrsta.EditValue = CShort(0)

    End Sub


    Private Sub cm_Opening(sender As Object, e As CancelEventArgs) Handles cm.Opening
        ' When the focused header has no linked document (the DDC value null or empty), only "new"
        ' is offered. Once a value exists, only "view" is offered. For example, after cm_new_Click
        ' stores an ID, the next opening enables view and disables new.
        If NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colDDC)) = vbNullString Then
            cm_new.Enabled = True
            cm_view.Enabled = False
        Else
            cm_new.Enabled = False
            cm_view.Enabled = True
        End If
    End Sub

    Private Sub cm_view_Click(sender As Object, e As EventArgs) Handles cm_view.Click
        Dim _DDC As Integer
        Dim gv As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        ' The DDC cell is read as an Integer, so an empty cell gives 0 and the document is not
        ' opened.
        _DDC = gv.GetRowCellValue(gv.FocusedRowHandle, colDDC)
        If Not _DDC = Nothing Then
            classDocumentManager.Open(_DDC)
        End If
    End Sub

    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click
        Dim gv As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        ' A header ID of 0 means no usable row is focused, so no document is browsed.
        Dim RID As Integer = gv.GetRowCellValue(gv.FocusedRowHandle, colPonuda)
        If RID = Nothing Then Exit Sub

        ' An empty result or one starting with "ERROR:" is treated as cancelled or failed, and the
        ' row is left unchanged.
        Dim ddcID As String = classDocumentManager.Browse(97, RID, "Build")
        If String.IsNullOrWhiteSpace(ddcID) Then Exit Sub
        If ddcID.StartsWith("ERROR:") Then Exit Sub

        'snimi ddc po ponudi
        GVZag.SetFocusedRowCellValue(col_DOCFLAG, 1)
        ' Storing the returned ID in the focused row is what switches the context menu to "view"
        ' the next time it opens.
        GVZag.SetFocusedRowCellValue(colDDC, ddcID)

    End Sub

    Private Sub cm_SerBr_Click(sender As Object, e As EventArgs) Handles cm_SerBr.Click
    End Sub

    Private Sub cm_kopiranje_Click(sender As Object, e As EventArgs) Handles cm_kopiranje.Click
    End Sub

    Private Sub cm_PreuzmiNC_Click(sender As Object, e As EventArgs) Handles cm_PreuzmiNC.Click
    End Sub

    Private Sub OsvjeziToDo()
        ' Refreshes the to-do list only if that form exists. With no instance, the call is a
        ' no-op.
        If fToDo Is Nothing Then Exit Sub
        fToDo.PopulateList()
    End Sub

    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click
        ' The sound plays and the edit panel unlocks only when saving succeeds. On failure the
        ' panel stays as it is so the entry can be corrected.
        If SnimiStavku() Then
            Sviraj("STAVKA")
            LockBasicWindow(0)
        End If
    End Sub

    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click
        ' Cancelling only unlocks the window and saves nothing.
        LockBasicWindow(0)
    End Sub

    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZagljavlje()
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub btnNovaStavka_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click
        NovaStavka()
    End Sub

    Private Sub btnIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' The exit sound plays before the form closes.
        Sviraj("IZLAZ")

        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Print()
    End Sub

    Private Sub btnPrintRadAll_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintRadAll.ItemClick

        ' Uses the focused header's ID and name. The ID selects the data set and the name becomes
        ' the third header line.
        Dim ZagID As Integer = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda)
        Dim NAZIV As String = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colNazivPonude)

        Dim ds As New DataSet
        Dim cl As New classBuildPonudeDin
        ' Loads the offer data set with the flag set to False and binds only its "RAD" table to
        ' the grid printed by `pcRadAll`.
        ds = cl.DS_Ponuda(ZagID, False)

        GCRad.DataSource = ds.Tables("RAD")

        ds.Dispose()
        cl.Dispose()

        Dim lh1 As String = "Line.System - " + GetFirma.FirmaIme
        Dim lh2 As String = LR(1374, -1)
        Dim lh3 As String = NAZIV
        Dim lf1 As String = My.Application.Info.Copyright
        Dim lf2 As String = "[Page # of Pages #]"

        ' Builds the first name plus the surname initial and a period.
        Dim lf3 As String = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        ' When `DatumNaDokumentima` is set, the current date and time are added after the
        ' signature. For Ime "A" and Prezime "Bcd" the signature is "A B. ", followed by the date
        ' and time when the flag is on.
        If Not GetFirma.DatumNaDokumentima Then
            lf3 = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        Else
            lf3 = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + CStr(Now)
        End If

        Dim pageHF As PageHeaderFooter = TryCast(pcRadAll.PageHeaderFooter, PageHeaderFooter)
        ' Header and footer are cleared before adding, so repeated prints do not pile up entries.
        ' The three strings in each range fill the left, center and right positions in that order.
        pageHF.Header.Content.Clear()
        pageHF.Footer.Content.Clear()
        pageHF.Footer.Content.AddRange(New String() {lf1, lf2, lf3})
        pageHF.Header.Content.AddRange(New String() {lh1, lh2, lh3})

        ' The document is rebuilt from the newly bound data before the preview opens, and the
        ' preview uses the form's LookAndFeel.
        pcRadAll.CreateDocument()
        pcRadAll.ShowRibbonPreview(LookAndFeel)

    End Sub

End Class
